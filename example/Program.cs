using System;
using System.Windows.Forms;

namespace HelpExample
{
    /// <summary>
    /// Opens the Help dialog: the Chinese instructions by default, the English note when the
    /// first argument is "en".
    /// </summary>
    static class Program
    {
        [STAThread]
        static void Main(string[] args)
        {
            bool lan = !(args.Length > 0 && args[0] == "en");
            Application.Run(new ASCII.Help(lan));
        }
    }
}
