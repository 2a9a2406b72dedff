' Converts one value between character, decimal, hexadecimal and binary forms in a custom-drawn
' window. The Enter handler reads the input box and decides from its text whether it is
' "x"-prefixed hex, a number or a character. It derives the decimal code, and from that the hex
' digits, the character or its control name, and a nine-character binary string with a colon
' between the nibbles. ConvertFromHex and ConvertToHex translate one hex digit to and from its
' decimal text and share the field strCharA, while TextLessThan32 writes mnemonics for control
' codes. The load and paint handlers place the logo and title buttons, draw a shaded border and
' clip the form to a rounded outline.
Namespace ASCII
Public Class frmASCII

    ''' <summary>
    ''' Raw input text, replaced in the hex branch by the uppercased digits after the "x".
    ''' </summary>
    Public strDigit As String
    Public strDecDigit, strCharDigit, strHexDigit, strLetter0X As String
    Public strLetter01, strLetter02 As String
    ''' <summary>
    ''' Scratch result shared by ConvertFromHex and ConvertToHex; an input neither of them
    ''' recognizes returns whatever the previous call left here.
    ''' </summary>
    Public strCharA As String
    ''' <summary>
    ''' intLimit is the last bit index for the binary loop and is not reset between clicks;
    ''' intDecDigitX is halved toward zero by that loop.
    ''' </summary>
    Public intLimit, intDecDigitX As Integer

    ''' <summary>
    ''' Picks the input's kind from its text, fills the decimal, hex and character results in that
    ''' branch, then shows them and builds the binary field from the decimal value. Empty input
    ''' changes nothing.
    ''' </summary>
    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        Dim strBinaryReturn, strNumHold, strBinary As String
        Dim intR, intA As Integer

        strBinary = ""
        strDigit = txtDigit.Text
        If Len(strDigit) = 0 Then Exit Sub
        ' Only a lowercase "x" followed by hex digits selects hex. An uppercase "X", or an "x" with
        ' any other character after it, goes to the character branch, where Asc reads its first
        ' character.
        If Strings.Left(strDigit, 1) = "x" And Len(strDigit) <> 1 And Not Mid(strDigit, 2) Like "*[!0-9A-Fa-f]*" Then
            ' Drops the "x" and uppercases, because ConvertFromHex matches only uppercase letters.
            strDigit = Strings.Right(strDigit.ToUpper, strDigit.Length - 1)
            ' The last digit becomes the low nibble and the first digit the high nibble, so only
            ' those two digits are read; "x41" gives 4 and 1.
            strLetter01 = Strings.Right(strDigit.ToUpper, 1)
            strBinaryReturn = ConvertFromHex(strLetter01)
            strLetter02 = Strings.Left(strDigit, 1)
            ' A single digit such as "xA" has no high digit, so "0" is used, giving 0 * 16 + 10 =
            ' 10.
            If strDigit.Length = 1 Then strLetter02 = "0"
            strNumHold = ConvertFromHex(strLetter02)
            intR = Val(strBinaryReturn)
            intA = Val(strNumHold)

            ' For "x41": 4 * 16 + 1 = 65, which Chr turns into "A".
            intA = (intA * 16) + intR                                'DECIMAL NUMBER
            strDecDigit = intA
            ' The hex field shows the digits as typed, uppercased, so "xA" displays "A" with no
            ' leading zero.
            strHexDigit = strDigit.ToUpper

            strCharDigit = Chr(strDecDigit)
        ElseIf IsNumeric(strDigit) Then                              '=========================================
            ' Chr takes no code outside 0 to 255, so such a number, as the label says, is not converted.
            If CDbl(strDigit) < 0 Or CDbl(strDigit) > 255 Then Exit Sub
            ' The decimal field shows the text as typed, so "065" displays as "065", while later
            ' steps read it through CInt or Val as 65.
            strDecDigit = strDigit                                   'DECIMAL CONVERSION 
            intA = strDigit
            ' High nibble: 65 \ 16 = 4. The range check above keeps it within 0 to 15, so
            ' ConvertToHex finds a match; the low nibble 65 Mod 16 = 1 gives "41".
            strBinaryReturn = intA \ 16
            If intA >= 0 And intA < 256 Then strBinaryReturn = ConvertToHex(strBinaryReturn)
            strNumHold = ConvertToHex(intA Mod 16)
            strHexDigit = strBinaryReturn & strNumHold
            strCharDigit = Chr(intA)
        Else                                                         '=========================================
            ' The whole text is kept for display, but Asc reads only its first character, so
            ' "Hello" gives 72 and hex "48".
            strCharDigit = strDigit
            strDecDigit = Asc(strDigit)                              'CHAR CONVERSION
            strBinaryReturn = CInt(strDecDigit) \ 16
            ' A code of 256 or more skips the hex mapping for its high part and leaves the
            ' quotient's decimal text there.
            If CInt(strDecDigit) >= 0 And CInt(strDecDigit) < 256 Then strBinaryReturn = ConvertToHex(strBinaryReturn)
            strNumHold = ConvertToHex(CInt(strDecDigit) Mod 16)
            strHexDigit = strBinaryReturn & strNumHold
        End If

        ' Codes 0 to 32 and 127 have no visible glyph, so their mnemonic goes to the character box
        ' instead: 9 shows "TAB" and 32 shows "SPC".
        If CInt(Val(strDecDigit)) < 33 Or CInt(Val(strDecDigit)) = 127 Then
            TextLessThan32(CInt(Val(strDecDigit)))
        Else
            txtChar.Text = strCharDigit
        End If
        txtDec.Text = strDecDigit
        txtHex.Text = strHexDigit
        ' The binary conversion starts again from the decimal text and uses up intDecDigitX in the
        ' loop below.
        intDecDigitX = strDecDigit
        '//////////////////////////////////////////////////
        'BINARY CONVERSION 
            If intDecDigitX >= 64 Then                                 'CHOOSING THE CORRECT LENGTH OF LOOP
                ' Picks the highest bit index to emit: 7 for 64 and up gives eight bits, and each
                ' lower band drops one. Codes above 255 still stop at eight bits, so only their
                ' low bits appear. Values 0 and 1 match no band and reuse intLimit from the last
                ' click, which is zero on the first click.
                intLimit = 7
            ElseIf intDecDigitX >= 32 Then
                intLimit = 6
            ElseIf intDecDigitX >= 16 Then
                intLimit = 5
            ElseIf intDecDigitX >= 8 Then
                intLimit = 4
            ElseIf intDecDigitX >= 4 Then
                intLimit = 3
            ElseIf intDecDigitX >= 2 Then
                intLimit = 2
            End If

            ' Each pass prepends the lowest bit and halves the value; for 5 with intLimit 3, the
            ' four passes give "0101".
            For i = 0 To intLimit
                strBinary = "" & intDecDigitX Mod 2 & strBinary
                intDecDigitX = intDecDigitX \ 2
            Next i

            ' Pads to at least four characters so the split below always has a full low nibble;
            ' "010" from 2 becomes "0010".
            If strBinary.Length < 2 Then
                strBinary = "000" & strBinary
            ElseIf strBinary.Length < 3 Then
                strBinary = "00" & strBinary
            ElseIf strBinary.Length < 4 Then
                strBinary = "0" & strBinary
            End If

            ' Puts a colon before the last four bits; with exactly four bits the left part is
            ' empty, giving ":0101".
            strBinary = Strings.Left(strBinary, strBinary.Length - 4) & ":" & Strings.Right(strBinary, 4)

            ' Left-pads to nine characters, eight bits plus the colon: ":0101" becomes
            ' "0000:0101", while 65 already gives "0100:0001".
            If strBinary.Length < 9 Then
                For intA = 1 To 9 - strBinary.Length
                    strBinary = "0" & strBinary
                Next intA
            End If
            txtBinary.Text = strBinary

    End Sub

    ''' <summary>
    ''' Whichever of Enter and Exit has focus turns aquamarine, and the other goes back to the base
    ''' blue-violet.
    ''' </summary>
    Private Sub btnEnter_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnter.GotFocus
        btnExit.BackColor = Color.FromArgb(128, 128, 255)
        btnEnter.BackColor = Color.Aquamarine
    End Sub

    Private Sub btnExit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.GotFocus
        btnEnter.BackColor = Color.FromArgb(128, 128, 255)
        btnExit.BackColor = Color.Aquamarine
    End Sub

    ''' <summary>
    ''' Writes the mnemonic for codes 0 to 32 and 127 into the character box and returns that box's
    ''' text, which the caller does not use. Matching is on text, and the caller passes an integer,
    ''' so "9" matches; the "09" forms apply only to padded text. Other values leave the box
    ''' unchanged.
    ''' </summary>
    Function TextLessThan32(ByVal strLetter0X As String) As String

        Select Case strLetter0X
            Case Is = "0", "00"
                txtChar.Text = "NUL"
            Case Is = "1", "01"
                txtChar.Text = "SOH"
            Case Is = "2", "02"
                txtChar.Text = "STX"
            Case Is = "3", "03"
                txtChar.Text = "ETX"
            Case Is = "4", "04"
                txtChar.Text = "EOT"
            Case Is = "5", "05"
                txtChar.Text = "ENQ"
            Case Is = "6", "06"
                txtChar.Text = "ACK"
            Case Is = "7", "07"
                txtChar.Text = "BEL"
            Case Is = "8", "08"
                txtChar.Text = "BS"
            Case Is = "9", "09"
                txtChar.Text = "TAB"
            Case Is = "10"
                txtChar.Text = "LF"
            Case Is = "11"
                txtChar.Text = "VT"
            Case Is = "12"
                txtChar.Text = "FF"
            Case Is = "13"
                txtChar.Text = "CR"
            Case Is = "14"
                txtChar.Text = "SO"
            Case Is = "15"
                txtChar.Text = "SI"
            Case Is = "16"
                txtChar.Text = "DLE"
            Case Is = "17"
                txtChar.Text = "DC1"
            Case Is = "18"
                txtChar.Text = "DC2"
            Case Is = "19"
                txtChar.Text = "DC3"
            Case Is = "20"
                txtChar.Text = "DC4"
            Case Is = "21"
                txtChar.Text = "NAK"
            Case Is = "22"
                txtChar.Text = "SYN"
            Case Is = "23"
                txtChar.Text = "ETB"
            Case Is = "24"
                txtChar.Text = "CAN"
            Case Is = "25"
                txtChar.Text = "EM"
            Case Is = "26"
                txtChar.Text = "SUB"
            Case Is = "27"
                txtChar.Text = "ESC"
            Case Is = "28"
                txtChar.Text = "FS"
            Case Is = "29"
                txtChar.Text = "GS"
            Case Is = "30"
                txtChar.Text = "RS"
            Case Is = "31"
                txtChar.Text = "US"
            Case Is = "32"
                txtChar.Text = "SPC"
            Case Is = "127"
                txtChar.Text = "DEL"
        End Select
        Return txtChar.Text
    End Function

    ''' <summary>
    ''' Maps one uppercase hex digit to its decimal value as text, for example "C" to "12".
    ''' Lowercase letters and other characters match nothing and return strCharA as the previous
    ''' call left it.
    ''' </summary>
    Public Function ConvertFromHex(ByVal strLetter0X As String) As String

        Select Case strLetter0X
            Case Is = "A"
                strCharA = "10"
            Case Is = "B"
                strCharA = "11"
            Case Is = "C"
                strCharA = "12"
            Case Is = "D"
                strCharA = "13"
            Case Is = "E"
                strCharA = "14"
            Case Is = "F"
                strCharA = "15"
            Case Is = "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                strCharA = strLetter0X
        End Select
        Return strCharA
    End Function

    ''' <summary>
    ''' Reverse of ConvertFromHex: maps the decimal text of 0 to 15 to one hex digit, for example
    ''' "11" to "B". The callers' integer nibbles are converted to strings before matching, and
    ''' anything else returns the last strCharA.
    ''' </summary>
    Public Function ConvertToHex(ByVal strLetter0X As String) As String

        Select Case strLetter0X
            Case Is = "10"
                strCharA = "A"
            Case Is = "11"
                strCharA = "B"
            Case Is = "12"
                strCharA = "C"
            Case Is = "13"
                strCharA = "D"
            Case Is = "14"
                strCharA = "E"
            Case Is = "15"
                strCharA = "F"
            Case Is = "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                strCharA = strLetter0X
        End Select
        Return strCharA
    End Function

    ''' <summary>
    ''' Scales the logo into a 29 by 20 bitmap, places it at the top left with the heading just to
    ''' its right, and sets the title buttons from the form's width at load time.
    ''' </summary>
    Private Sub frmASCII_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Const cWidth = 29 'Width
        Const cHeight = 20 'Height
        'Create a Bitmap Object from the imported image 
        Dim tsImage As New Bitmap(picLogo.Image, cWidth, cHeight)


        'Set the picLogo properties to appropriate value
        picLogo.Width = cWidth
        picLogo.Height = cHeight
        picLogo.Image = tsImage
        'Position the image
        picLogo.Top = 10
        picLogo.Left = 15

        lblHeading.Top = 14
        lblHeading.Left = 15 + cWidth
        btnX.Top = 8
        ' btnX sits 39 pixels in from the right edge and btnMin 60 pixels, so they follow the
        ' width the form has when it loads.
        btnX.Left = (Me.Size.Width - 40) + 1
        btnMin.Top = 8
        btnMin.Left = (Me.Size.Width - 61) + 1
    End Sub

    ''' <summary>
    ''' On every repaint, draws a two-pixel frame with rounded corners. The outer frame is light on
    ''' the top and left and dark on the right and bottom, and the inner panel from y = 40 reverses
    ''' that. It then clips the window to a rounded rectangle that matches the arcs.
    ''' </summary>
    Private Sub frmASCII_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim gpPath As Drawing2D.GraphicsPath

        ' The pens start blue; their colours are replaced below before any drawing.
        Dim pen5 As New Pen(Color.Red, 2)
        Dim pen4 As New Pen(Color.Blue, 2)
        Dim pen3 As New Pen(Color.Blue, 2)
        Dim pen2 As New Pen(Color.Blue, 2)
        Dim pen1 As New Pen(Color.Blue, 2)
        Dim pen0 As New Pen(Color.Blue, 2)
        Dim penA As New Pen(Color.Blue, 2)
        Dim intWidth, intHeight As Integer

        intWidth = 25
        intHeight = 25

        pen5.Color = Color.FromArgb(240, 240, 255)     '0F0F0FFFh
        pen4.Color = Color.FromArgb(200, 200, 255)     '0C8C8FFFh
        pen3.Color = Color.FromArgb(160, 160, 255)     '0A0A0FFFh
        pen2.Color = Color.FromArgb(140, 140, 255)     '08C8CFFFh
        pen1.Color = Color.FromArgb(100, 100, 255)     '06464FFFh
        pen0.Color = Color.FromArgb(50, 50, 255)       '03232FFFh
        penA.Color = Color.FromArgb(0, 0, 192)        '000000C0h

        ' Corner arcs are 25 pixels across. The top-right and bottom-left corners are each drawn
        ' as five 18-degree pieces that step through the pen shades, so the colour fades between
        ' the light and dark edges they join.
        e.Graphics.DrawArc(pen5, 1, 1, intWidth, intHeight, 180, 90)                            'TOP LEFT TOP (DEFAULT) 
        e.Graphics.DrawArc(pen4, Me.Width - 28, 1, intWidth, intHeight, -90, 18)               'RIGHT TOP (DEFAULT) 
        e.Graphics.DrawArc(pen3, Me.Width - 28, 1, intWidth, intHeight, -72, 18)               'RIGHT TOP (DEFAULT) 
        e.Graphics.DrawArc(pen2, Me.Width - 28, 1, intWidth, intHeight, -54, 18)               'RIGHT TOP (DEFAULT) 
        e.Graphics.DrawArc(pen1, Me.Width - 28, 1, intWidth, intHeight, -36, 18)               'RIGHT TOP (DEFAULT) 
        e.Graphics.DrawArc(pen0, Me.Width - 28, 1, intWidth, intHeight, -18, 18)               'RIGHT TOP (DEFAULT) 
        e.Graphics.DrawArc(penA, Me.Width - 28, Me.Height - 28, intWidth, intHeight, 0, 90)    'BOTTOM RIGHT TOP (DEFAULT) 

        e.Graphics.DrawArc(pen0, 1, Me.Height - 28, intWidth, intHeight, 90, 18)              'BOTTOM LEFT TOP (DEFAULT) 
        e.Graphics.DrawArc(pen1, 1, Me.Height - 28, intWidth, intHeight, 108, 18)             'BOTTOM LEFT TOP (DEFAULT) 
        e.Graphics.DrawArc(pen2, 1, Me.Height - 28, intWidth, intHeight, 126, 18)             'BOTTOM LEFT TOP (DEFAULT) 
        e.Graphics.DrawArc(pen3, 1, Me.Height - 28, intWidth, intHeight, 144, 18)             'BOTTOM LEFT TOP (DEFAULT) 
        e.Graphics.DrawArc(pen4, 1, Me.Height - 28, intWidth, intHeight, 162, 18)             'BOTTOM LEFT TOP (DEFAULT) 

        ' The straight edges leave room at each end for the corner arcs.
        e.Graphics.DrawLine(pen5, 1, 14, 1, Me.Height - 15)            'LEFT SIDE
        e.Graphics.DrawLine(pen5, 14, 1, Me.Width - 15, 1)             'TOP SIDE
        e.Graphics.DrawLine(penA, Me.Width - 3, 14, Me.Width - 3, Me.Height - 15)         'RIGHT SIDE
        e.Graphics.DrawLine(penA, 14, Me.Height - 3, Me.Width - 15, Me.Height - 3)        'BOTTOM SIDE

        ' The inner panel edges start at y = 40, below the logo and heading row, with the shading
        ' reversed so the panel looks inset.
        e.Graphics.DrawLine(penA, 15, 40, 15, Me.Height - 15)            'MAIN IN LEFT SIDE
        e.Graphics.DrawLine(penA, 15, 40, Me.Width - 15, 40)             'MAIN IN TOP SIDE
        e.Graphics.DrawLine(pen5, Me.Width - 15, 40, Me.Width - 15, Me.Height - 15)         'MAIN IN RIGHT SIDE
        e.Graphics.DrawLine(pen5, 15, Me.Height - 15, Me.Width - 15, Me.Height - 15)        'MAIN IN BOTTOM SIDE

        ' The path traces the same corners one pixel further out, and the Region built from it
        ' limits the visible window to that rounded shape.
        gpPath = New Drawing2D.GraphicsPath
        With gpPath
            .StartFigure()                                                                'Start from Top Left Corner
            .AddArc(0, 0, intWidth, intHeight, 180, 90)                                   ' Create Arc
            .AddArc(Me.Width - 27, 0, intWidth, intHeight, -90, 90)                       ' Create Arc
            .AddArc(Me.Width - 27, Me.Height - 27, intWidth, intHeight, 0, 90)            ' Create Arc
            .AddArc(0, Me.Height - 27, intWidth, intHeight, 90, 90)                       ' Create Arc
            .CloseFigure()                                                                'Close the Path
        End With

        'Set the form's Region to the Path to Clip Form
        Me.Region = New Region(gpPath)

        Me.BackColor = Color.FromArgb(192, 192, 255)

        ' The pens and the path are released at the end of each paint, because a new set is
        ' created on every call.
        pen5.Dispose()
        pen4.Dispose()
        pen3.Dispose()
        pen2.Dispose()
        pen1.Dispose()
        pen0.Dispose()
        penA.Dispose()
        gpPath.Dispose()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    ''' <summary>
    ''' Clears every field, returns the Enter button to the base colour and puts the cursor in the
    ''' input box, then minimizes, so restoring the window shows an empty form.
    ''' </summary>
    Private Sub btnMin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMin.Click
        btnEnter.BackColor = Color.FromArgb(128, 128, 255)
        txtDigit.Text = ""
        txtHex.Text = ""
        txtDec.Text = ""
        txtChar.Text = ""
        txtBinary.Text = ""
        txtDigit.Focus()
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Same as Exit: End stops the application at once.
    ''' </summary>
    Private Sub btnX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnX.Click
        End
    End Sub
End Class
End Namespace
