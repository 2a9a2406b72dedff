/*
 * A fixed-size dialog that shows usage help for entering ASCII codes in decimal, hexadecimal or
 * binary form, in a language chosen by a flag passed to the constructor. The constructor builds
 * the controls through InitializeComponent, then replaces the designer's default box text and
 * window title with Chinese text when the flag is true, or a short English line otherwise.
 */
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace ASCII
{
    public class Help : Form
    {
        private bool lan;
        private IContainer components;
        private RichTextBox richTextBox1;

        public Help(bool lan)
        {
            this.lan = lan;
            // This must run first because it creates richTextBox1; if the branches below ran
            // before it, they would dereference null.
            this.InitializeComponent();
            if (lan)
            {
                richTextBox1.Text = "    输入十进制的ASCII码，点击’十进制‘按钮，字符窗口即可显示对应的字符串；\n" +
                                    "样例：84, 104, 101, 32, 115, 111, 108, 117, 116, 105, 111, 110, 32, 105, 115, 58, 32, 112, 108, 115, 105, 100, 114, 114, 97, 108, 115, 103, 102\n" +
                                    "    输入十六进制的ASCII码，点击’十六进制‘按钮，字符窗口即可显示对应的字符串；\n" +
                                    "样例：%59%69%70%70%65%68%21%20%59%6F%75%72%20%55%52%4C%20%69%73%20%63%68%61%6C%6C%65%6E%67%65%2F%74%72%61%69%6E%69%6E%67%2F%65%6E%63%6F%64%69%6E%67%73%2F%75%72%6C%2F%73%61%77%5F%6C%6F%74%69%6F%6E%2E%70%68%70%3F%70%3D%65%68%72%61%63%68%6F%6C%6F%70%67%62%26%63%69%64%3D%35%32%23%70%61%73%73%77%6F%72%64%3D%66%69%62%72%65%5F%6F%70%74%69%63%73%20%56%65%72%79%20%77%65%6C%6C%20%64%6F%6E%65%21\n" +
                                    "    输入二进制的ASCII码，点击’二进制‘按钮，字符窗口即可显示对应的字符串，默认7位二进制对应一个字符。\n" +
                                    "样例：101010011010001101001111001101000001110100110010111110001110100010000011010011110011010000001101";
                this.Text = "帮助";
            }
            else
            {
                richTextBox1.Text = "tanslate it yourself";
                this.Text = "Help";
            }
        }

        /// <summary>
        /// Disposes the component container only if it exists, then lets Form release the window
        /// and its controls.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// The minimum and maximum sizes are both 300 by 300 and the minimize and maximize boxes
        /// are off, so the window cannot be resized. The constructor overwrites the box text and
        /// title set here.
        /// </summary>
        private void InitializeComponent()
        {
            ComponentResourceManager resources = new ComponentResourceManager(typeof(Help));
            this.richTextBox1 = new RichTextBox();
            this.SuspendLayout();
            // 
            // richTextBox1
            // 
            this.richTextBox1.BackColor = Color.FromArgb(128, 255, 128);
            this.richTextBox1.Location = new Point(30, 42);
            this.richTextBox1.Name = "richTextBox1";
            this.richTextBox1.Size = new Size(228, 164);
            this.richTextBox1.TabIndex = 0;
            this.richTextBox1.Text = "    1,点击‘打开’，选择需要改变大小的图片。\n\n    2，在文件大小的输入框内填入一个数字。\n\n    3，点击‘确定’即可合成约定大小的图片。";
            // 
            // Help
            // 
            this.AutoScaleDimensions = new SizeF(6F, 12F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.BackColor = Color.FromArgb(128, 255, 128);
            this.ClientSize = new Size(284, 262);
            this.Controls.Add(this.richTextBox1);
            this.Icon = (Icon)resources.GetObject("$this.Icon");
            this.MaximizeBox = false;
            this.MaximumSize = new Size(300, 300);
            this.MinimizeBox = false;
            this.MinimumSize = new Size(300, 300);
            this.Name = "Help";
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "帮助";
            this.ResumeLayout(false);
        }
    }
}
