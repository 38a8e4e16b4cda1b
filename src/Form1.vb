' Builds an Arduino sketch that defines one custom LCD character from a grid of 40 clickable
' cells, read as eight rows of five. Every cell click, pin change, size choice or interface choice
' updates form state and then calls Create. Create reads each cell's colour (black is 1, anything
' else 0), packs each row of five into a binary literal and writes the whole sketch into TextBox1.
' The pin fields RS to D7 mirror six numeric controls and appear only in the parallel-mode
' constructor. The copy button hands TextBox1's text to the clipboard, so what is copied is
' whatever Create last wrote.
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Appears in brackets after the version number in the window title set by Form1_Load.
    ''' </summary>
    Public Const ProgDate As String = "4 August 2025"
    Private fTemp As String = Path.GetTempPath()

    'variables for arduino sketch creation
    ''' <summary>
    ''' B1 to B40 hold "1" or "0" for each grid cell, in cell-number order.
    ''' </summary>
    Dim B1, B2, B3, B4, B5, B6, B7, B8, B9, B10, B11, B12, B13, B14, B15, B16, B17, B18, B19, B20 As String
    Dim B21, B22, B23, B24, B25, B26, B27, B28, B29, B30, B31, B32, B33, B34, B35, B36, B37, B38, B39, B40 As String
    ''' <summary>
    ''' S1 to S8 each hold one row of the character as text: "0B" followed by five cell digits. Row
    ''' n is built from cells 5n-4 to 5n; for example, S2 joins B6 to B10.
    ''' </summary>
    Dim S1, S2, S3, S4, S5, S6, S7, S8 As String
    ''' <summary>
    ''' RS, EN and D4 to D7 copy the numeric controls and are written, in that order, as the
    ''' arguments of the parallel LiquidCrystal constructor. Form1_Load and BtnReset_Click set them
    ''' to 12, 11, 5, 4, 3 and 2.
    ''' </summary>
    Dim RS, EN, D4, D5, D6, D7 As Integer

    ''' <summary>
    ''' Sets the title, fills in the default pin numbers, then picks the 5 by 8 size and the
    ''' parallel interface. Settings that change a control fire that control's handler, so the
    ''' sketch in TextBox1 is built before the form first shows.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "LCD Character Creator for Arduino v" & My.Application.Info.Version.ToString & " (" & ProgDate & ") - FREEWARE"
        ' The year range ends at the current year, read from the system clock on each load.
        Label1.Text = "Copyright © 2017-" & Year(Now).ToString & " Jordan Reed - All rights reserved."

        'initialise LCD variables
        RS = 12 : numRS.Value = 12
        ' Each numeric Value assignment raises ValueChanged when it differs from the control's
        ' current value, and that handler reads the value back into the field and calls Create.
        ' Those early Create calls run before ComboBox1 and the radio buttons are set, so the
        ' later steps rebuild the text.
        EN = 11 : numEN.Value = 11
        D4 = 5 : numD4.Value = 5
        D5 = 4 : numD5.Value = 4
        D6 = 3 : numD6.Value = 3
        D7 = 2 : numD7.Value = 2
        ' Index 1 is the 5 by 8 size; setting it shows PictureBox36 to PictureBox40 and rebuilds
        ' the sketch through ComboBox1_SelectedIndexChanged.
        ComboBox1.SelectedIndex = 1
        ' Parallel mode is the starting interface, which makes Create emit the LiquidCrystal
        ' include and the pin-number constructor.
        RadioButton1.Checked = True

    End Sub

    ''' <summary>
    ''' Each cell handler flips its cell between black and white and regenerates the sketch. Any
    ''' colour other than white becomes white, and Create counts only black as a set pixel.
    ''' PictureBox1 gives the first digit after "0B" in S1.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        If PictureBox1.BackColor = Color.White Then
            PictureBox1.BackColor = Color.Black
        Else
            PictureBox1.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        If PictureBox2.BackColor = Color.White Then
            PictureBox2.BackColor = Color.Black
        Else
            PictureBox2.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        If PictureBox3.BackColor = Color.White Then
            PictureBox3.BackColor = Color.Black
        Else
            PictureBox3.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        If PictureBox4.BackColor = Color.White Then
            PictureBox4.BackColor = Color.Black
        Else
            PictureBox4.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        If PictureBox5.BackColor = Color.White Then
            PictureBox5.BackColor = Color.Black
        Else
            PictureBox5.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        If PictureBox6.BackColor = Color.White Then
            PictureBox6.BackColor = Color.Black
        Else
            PictureBox6.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        If PictureBox7.BackColor = Color.White Then
            PictureBox7.BackColor = Color.Black
        Else
            PictureBox7.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        If PictureBox8.BackColor = Color.White Then
            PictureBox8.BackColor = Color.Black
        Else
            PictureBox8.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        If PictureBox9.BackColor = Color.White Then
            PictureBox9.BackColor = Color.Black
        Else
            PictureBox9.BackColor = Color.White
        End If
        Create()
    End Sub

    ''' <summary>
    ''' PictureBox10 supplies the last digit of S2. The forty click handlers differ only in which
    ''' cell they flip, so each one must stay wired to its own PictureBox.
    ''' </summary>
    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        If PictureBox10.BackColor = Color.White Then
            PictureBox10.BackColor = Color.Black
        Else
            PictureBox10.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        If PictureBox11.BackColor = Color.White Then
            PictureBox11.BackColor = Color.Black
        Else
            PictureBox11.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        If PictureBox12.BackColor = Color.White Then
            PictureBox12.BackColor = Color.Black
        Else
            PictureBox12.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox13_Click(sender As Object, e As EventArgs) Handles PictureBox13.Click
        If PictureBox13.BackColor = Color.White Then
            PictureBox13.BackColor = Color.Black
        Else
            PictureBox13.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        If PictureBox14.BackColor = Color.White Then
            PictureBox14.BackColor = Color.Black
        Else
            PictureBox14.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click
        If PictureBox15.BackColor = Color.White Then
            PictureBox15.BackColor = Color.Black
        Else
            PictureBox15.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox16_Click(sender As Object, e As EventArgs) Handles PictureBox16.Click
        If PictureBox16.BackColor = Color.White Then
            PictureBox16.BackColor = Color.Black
        Else
            PictureBox16.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox17_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click
        If PictureBox17.BackColor = Color.White Then
            PictureBox17.BackColor = Color.Black
        Else
            PictureBox17.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox18_Click(sender As Object, e As EventArgs) Handles PictureBox18.Click
        If PictureBox18.BackColor = Color.White Then
            PictureBox18.BackColor = Color.Black
        Else
            PictureBox18.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox19_Click(sender As Object, e As EventArgs) Handles PictureBox19.Click
        If PictureBox19.BackColor = Color.White Then
            PictureBox19.BackColor = Color.Black
        Else
            PictureBox19.BackColor = Color.White
        End If
        Create()
    End Sub

    ''' <summary>
    ''' PictureBox20 is the last digit of S4, the fourth row; if it is the only set cell in that
    ''' row, the row is 0B00001, which is 1.
    ''' </summary>
    Private Sub PictureBox20_Click(sender As Object, e As EventArgs) Handles PictureBox20.Click
        If PictureBox20.BackColor = Color.White Then
            PictureBox20.BackColor = Color.Black
        Else
            PictureBox20.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox21_Click(sender As Object, e As EventArgs) Handles PictureBox21.Click
        If PictureBox21.BackColor = Color.White Then
            PictureBox21.BackColor = Color.Black
        Else
            PictureBox21.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox22_Click(sender As Object, e As EventArgs) Handles PictureBox22.Click
        If PictureBox22.BackColor = Color.White Then
            PictureBox22.BackColor = Color.Black
        Else
            PictureBox22.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox23_Click(sender As Object, e As EventArgs) Handles PictureBox23.Click
        If PictureBox23.BackColor = Color.White Then
            PictureBox23.BackColor = Color.Black
        Else
            PictureBox23.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox24_Click(sender As Object, e As EventArgs) Handles PictureBox24.Click
        If PictureBox24.BackColor = Color.White Then
            PictureBox24.BackColor = Color.Black
        Else
            PictureBox24.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox25_Click(sender As Object, e As EventArgs) Handles PictureBox25.Click
        If PictureBox25.BackColor = Color.White Then
            PictureBox25.BackColor = Color.Black
        Else
            PictureBox25.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox26_Click(sender As Object, e As EventArgs) Handles PictureBox26.Click
        If PictureBox26.BackColor = Color.White Then
            PictureBox26.BackColor = Color.Black
        Else
            PictureBox26.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox27_Click(sender As Object, e As EventArgs) Handles PictureBox27.Click
        If PictureBox27.BackColor = Color.White Then
            PictureBox27.BackColor = Color.Black
        Else
            PictureBox27.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox28_Click(sender As Object, e As EventArgs) Handles PictureBox28.Click
        If PictureBox28.BackColor = Color.White Then
            PictureBox28.BackColor = Color.Black
        Else
            PictureBox28.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox29_Click(sender As Object, e As EventArgs) Handles PictureBox29.Click
        If PictureBox29.BackColor = Color.White Then
            PictureBox29.BackColor = Color.Black
        Else
            PictureBox29.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox30_Click(sender As Object, e As EventArgs) Handles PictureBox30.Click
        If PictureBox30.BackColor = Color.White Then
            PictureBox30.BackColor = Color.Black
        Else
            PictureBox30.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox31_Click(sender As Object, e As EventArgs) Handles PictureBox31.Click
        If PictureBox31.BackColor = Color.White Then
            PictureBox31.BackColor = Color.Black
        Else
            PictureBox31.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox32_Click(sender As Object, e As EventArgs) Handles PictureBox32.Click
        If PictureBox32.BackColor = Color.White Then
            PictureBox32.BackColor = Color.Black
        Else
            PictureBox32.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox33_Click(sender As Object, e As EventArgs) Handles PictureBox33.Click
        If PictureBox33.BackColor = Color.White Then
            PictureBox33.BackColor = Color.Black
        Else
            PictureBox33.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox34_Click(sender As Object, e As EventArgs) Handles PictureBox34.Click
        If PictureBox34.BackColor = Color.White Then
            PictureBox34.BackColor = Color.Black
        Else
            PictureBox34.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox35_Click(sender As Object, e As EventArgs) Handles PictureBox35.Click
        If PictureBox35.BackColor = Color.White Then
            PictureBox35.BackColor = Color.Black
        Else
            PictureBox35.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox36_Click(sender As Object, e As EventArgs) Handles PictureBox36.Click
        If PictureBox36.BackColor = Color.White Then
            PictureBox36.BackColor = Color.Black
        Else
            PictureBox36.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox37_Click(sender As Object, e As EventArgs) Handles PictureBox37.Click
        If PictureBox37.BackColor = Color.White Then
            PictureBox37.BackColor = Color.Black
        Else
            PictureBox37.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox38_Click(sender As Object, e As EventArgs) Handles PictureBox38.Click
        If PictureBox38.BackColor = Color.White Then
            PictureBox38.BackColor = Color.Black
        Else
            PictureBox38.BackColor = Color.White
        End If
        Create()
    End Sub

    Private Sub PictureBox39_Click(sender As Object, e As EventArgs) Handles PictureBox39.Click
        If PictureBox39.BackColor = Color.White Then
            PictureBox39.BackColor = Color.Black
        Else
            PictureBox39.BackColor = Color.White
        End If
        Create()
    End Sub

    ''' <summary>
    ''' PictureBox40 supplies the last digit of S8, which Create writes only for the 5 by 8 size.
    ''' With index 0 this cell is hidden and cannot be clicked.
    ''' </summary>
    Private Sub PictureBox40_Click(sender As Object, e As EventArgs) Handles PictureBox40.Click
        If PictureBox40.BackColor = Color.White Then
            PictureBox40.BackColor = Color.Black
        Else
            PictureBox40.BackColor = Color.White
        End If
        Create()
    End Sub

    ''' <summary>
    ''' Switches between the 5 by 7 and 5 by 8 grids by hiding or showing the eighth row of cells,
    ''' then rebuilds the sketch.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        If ComboBox1.SelectedIndex = 0 Then
            ' Hiding keeps each cell's colour, so a row-eight pattern returns when the 5 by 8 size
            ' is chosen again. Create still reads these cells into B36 to B40 and S8, but the
            ' index 0 branch leaves S8 out.
            PictureBox36.Visible = False
            PictureBox37.Visible = False
            PictureBox38.Visible = False
            PictureBox39.Visible = False
            PictureBox40.Visible = False
        Else
            ' Any index other than 0 counts as 5 by 8, including -1 when nothing is selected.
            ' Create uses the same test.
            PictureBox36.Visible = True
            PictureBox37.Visible = True
            PictureBox38.Visible = True
            PictureBox39.Visible = True
            PictureBox40.Visible = True
        End If

        'create new arduino sketch
        Create()

    End Sub

    ''' <summary>
    ''' Each pin handler copies its control into the matching field and rebuilds the sketch, so the
    ''' constructor line shows the current pin numbers.
    ''' </summary>
    Private Sub NumRS_ValueChanged(sender As Object, e As EventArgs) Handles numRS.ValueChanged
        ' Convert.ToInt32 rounds a fractional Decimal to the nearest whole number, with halves
        ' going to the even neighbour.
        RS = Convert.ToInt32(numRS.Value)
        Create()
    End Sub

    Private Sub NumEN_ValueChanged(sender As Object, e As EventArgs) Handles numEN.ValueChanged
        EN = Convert.ToInt32(numEN.Value)
        Create()
    End Sub

    Private Sub NumD4_ValueChanged(sender As Object, e As EventArgs) Handles numD4.ValueChanged
        D4 = Convert.ToInt32(numD4.Value)
        Create()
    End Sub

    Private Sub NumD5_ValueChanged(sender As Object, e As EventArgs) Handles numD5.ValueChanged
        D5 = Convert.ToInt32(numD5.Value)
        Create()
    End Sub

    Private Sub NumD6_ValueChanged(sender As Object, e As EventArgs) Handles numD6.ValueChanged
        D6 = Convert.ToInt32(numD6.Value)
        Create()
    End Sub

    Private Sub NumD7_ValueChanged(sender As Object, e As EventArgs) Handles numD7.ValueChanged
        D7 = Convert.ToInt32(numD7.Value)
        Create()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when RadioButton1 becomes checked and when it is cleared.
    ''' GroupBox2 is enabled here and disabled by RadioButton2_CheckedChanged.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        GroupBox2.Enabled = True
        Create()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        ' Create reads the radio buttons, not GroupBox2's state. The pin fields keep their values
        ' while the group is disabled.
        GroupBox2.Enabled = False
        Create()
    End Sub

    ''' <summary>
    ''' Sets all 40 cells to white, including PictureBox36 to PictureBox40 while they are hidden.
    ''' Setting BackColor raises no Click, so the sketch is rebuilt once at the end rather than once
    ''' per cell.
    ''' </summary>
    Private Sub BtnClearAll_Click(sender As Object, e As EventArgs) Handles btnClearAll.Click
        'clear array
        PictureBox1.BackColor = Color.White
        PictureBox2.BackColor = Color.White
        PictureBox3.BackColor = Color.White
        PictureBox4.BackColor = Color.White
        PictureBox5.BackColor = Color.White
        PictureBox6.BackColor = Color.White
        PictureBox7.BackColor = Color.White
        PictureBox8.BackColor = Color.White
        PictureBox9.BackColor = Color.White
        PictureBox10.BackColor = Color.White
        PictureBox11.BackColor = Color.White
        PictureBox12.BackColor = Color.White
        PictureBox13.BackColor = Color.White
        PictureBox14.BackColor = Color.White
        PictureBox15.BackColor = Color.White
        PictureBox16.BackColor = Color.White
        PictureBox17.BackColor = Color.White
        PictureBox18.BackColor = Color.White
        PictureBox19.BackColor = Color.White
        PictureBox20.BackColor = Color.White
        PictureBox21.BackColor = Color.White
        PictureBox22.BackColor = Color.White
        PictureBox23.BackColor = Color.White
        PictureBox24.BackColor = Color.White
        PictureBox25.BackColor = Color.White
        PictureBox26.BackColor = Color.White
        PictureBox27.BackColor = Color.White
        PictureBox28.BackColor = Color.White
        PictureBox29.BackColor = Color.White
        PictureBox30.BackColor = Color.White
        PictureBox31.BackColor = Color.White
        PictureBox32.BackColor = Color.White
        PictureBox33.BackColor = Color.White
        PictureBox34.BackColor = Color.White
        PictureBox35.BackColor = Color.White
        PictureBox36.BackColor = Color.White
        PictureBox37.BackColor = Color.White
        PictureBox38.BackColor = Color.White
        PictureBox39.BackColor = Color.White
        PictureBox40.BackColor = Color.White

        'create new arduino sketch
        Create()
    End Sub

    ''' <summary>
    ''' Sets all 40 cells black, hidden ones included, so each row becomes 0B11111. With the 5 by 7
    ''' size the sketch shows seven such rows, and the hidden eighth row stays black if the 5 by 8
    ''' size is picked later.
    ''' </summary>
    Private Sub BtnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        'set array
        PictureBox1.BackColor = Color.Black
        PictureBox2.BackColor = Color.Black
        PictureBox3.BackColor = Color.Black
        PictureBox4.BackColor = Color.Black
        PictureBox5.BackColor = Color.Black
        PictureBox6.BackColor = Color.Black
        PictureBox7.BackColor = Color.Black
        PictureBox8.BackColor = Color.Black
        PictureBox9.BackColor = Color.Black
        PictureBox10.BackColor = Color.Black
        PictureBox11.BackColor = Color.Black
        PictureBox12.BackColor = Color.Black
        PictureBox13.BackColor = Color.Black
        PictureBox14.BackColor = Color.Black
        PictureBox15.BackColor = Color.Black
        PictureBox16.BackColor = Color.Black
        PictureBox17.BackColor = Color.Black
        PictureBox18.BackColor = Color.Black
        PictureBox19.BackColor = Color.Black
        PictureBox20.BackColor = Color.Black
        PictureBox21.BackColor = Color.Black
        PictureBox22.BackColor = Color.Black
        PictureBox23.BackColor = Color.Black
        PictureBox24.BackColor = Color.Black
        PictureBox25.BackColor = Color.Black
        PictureBox26.BackColor = Color.Black
        PictureBox27.BackColor = Color.Black
        PictureBox28.BackColor = Color.Black
        PictureBox29.BackColor = Color.Black
        PictureBox30.BackColor = Color.Black
        PictureBox31.BackColor = Color.Black
        PictureBox32.BackColor = Color.Black
        PictureBox33.BackColor = Color.Black
        PictureBox34.BackColor = Color.Black
        PictureBox35.BackColor = Color.Black
        PictureBox36.BackColor = Color.Black
        PictureBox37.BackColor = Color.Black
        PictureBox38.BackColor = Color.Black
        PictureBox39.BackColor = Color.Black
        PictureBox40.BackColor = Color.Black

        'create new arduino sketch
        Create()
    End Sub

    ''' <summary>
    ''' Regenerates the whole sketch text from current form state. The B and S fields are recomputed
    ''' in full on each call, so their earlier values never reach the output. It writes, in order:
    ''' the include and lcd constructor chosen by the radio buttons, the newChar array built from
    ''' the cells, then setup and an empty loop.
    ''' </summary>
    Private Sub Create()

        ' Eight spaces placed before each array row so the byte literals line up inside the
        ' braces.
        Dim Indent As String = "        "

        'define header content
        If RadioButton1.Checked Then TextBox1.Text = "#include <LiquidCrystal.h>" & vbCrLf & vbCrLf
        ' The two include lines are the only ones that replace TextBox1.Text; every later line
        ' appends with &=. The text therefore restarts at the include line on each call in which
        ' one of the two radio buttons is checked.
        If RadioButton2.Checked Then TextBox1.Text = "#include <LiquidCrystal_I2C.h>" & vbCrLf & vbCrLf
        If RadioButton1.Checked Then TextBox1.Text &= "//LiquidCrystal lcd(RS,EN,D4,D5,D6,D7);" & vbCrLf
        ' The constructor takes the six pin numbers in the order RS, EN, D4, D5, D6, D7, matching
        ' the comment line written above it. With the defaults this gives lcd(12, 11, 5, 4, 3, 2).
        If RadioButton1.Checked Then TextBox1.Text &= "LiquidCrystal lcd(" & RS & ", " & EN & ", " & D4 & ", " & D5 & ", " & D6 & ", " & D7 & ");" & vbCrLf & vbCrLf
        If RadioButton2.Checked Then TextBox1.Text &= "//LiquidCrystal_I2C lcd(Addr,Cols,Rows);" & vbCrLf
        ' The I2C constructor text is fixed, with address 0x3F and a 16 by 2 size; no pin field or
        ' form control changes it.
        If RadioButton2.Checked Then TextBox1.Text &= "LiquidCrystal_I2C lcd(0x3F,16,2);  // set the LCD address to 0x3C, 0x3D, 0x3E, 0x3F or whatever your setting is, for a 16 chars and 2 line display" & vbCrLf & vbCrLf

        ' Each cell becomes "1" only when its colour is exactly Color.Black. Any other colour,
        ' white or not, counts as "0".
        If PictureBox1.BackColor = Color.Black Then B1 = "1" Else B1 = "0"
        If PictureBox2.BackColor = Color.Black Then B2 = "1" Else B2 = "0"
        If PictureBox3.BackColor = Color.Black Then B3 = "1" Else B3 = "0"
        If PictureBox4.BackColor = Color.Black Then B4 = "1" Else B4 = "0"
        If PictureBox5.BackColor = Color.Black Then B5 = "1" Else B5 = "0"
        If PictureBox6.BackColor = Color.Black Then B6 = "1" Else B6 = "0"
        If PictureBox7.BackColor = Color.Black Then B7 = "1" Else B7 = "0"
        If PictureBox8.BackColor = Color.Black Then B8 = "1" Else B8 = "0"
        If PictureBox9.BackColor = Color.Black Then B9 = "1" Else B9 = "0"
        If PictureBox10.BackColor = Color.Black Then B10 = "1" Else B10 = "0"
        If PictureBox11.BackColor = Color.Black Then B11 = "1" Else B11 = "0"
        If PictureBox12.BackColor = Color.Black Then B12 = "1" Else B12 = "0"
        If PictureBox13.BackColor = Color.Black Then B13 = "1" Else B13 = "0"
        If PictureBox14.BackColor = Color.Black Then B14 = "1" Else B14 = "0"
        If PictureBox15.BackColor = Color.Black Then B15 = "1" Else B15 = "0"
        If PictureBox16.BackColor = Color.Black Then B16 = "1" Else B16 = "0"
        If PictureBox17.BackColor = Color.Black Then B17 = "1" Else B17 = "0"
        If PictureBox18.BackColor = Color.Black Then B18 = "1" Else B18 = "0"
        If PictureBox19.BackColor = Color.Black Then B19 = "1" Else B19 = "0"
        If PictureBox20.BackColor = Color.Black Then B20 = "1" Else B20 = "0"
        If PictureBox21.BackColor = Color.Black Then B21 = "1" Else B21 = "0"
        If PictureBox22.BackColor = Color.Black Then B22 = "1" Else B22 = "0"
        If PictureBox23.BackColor = Color.Black Then B23 = "1" Else B23 = "0"
        If PictureBox24.BackColor = Color.Black Then B24 = "1" Else B24 = "0"
        If PictureBox25.BackColor = Color.Black Then B25 = "1" Else B25 = "0"
        If PictureBox26.BackColor = Color.Black Then B26 = "1" Else B26 = "0"
        If PictureBox27.BackColor = Color.Black Then B27 = "1" Else B27 = "0"
        If PictureBox28.BackColor = Color.Black Then B28 = "1" Else B28 = "0"
        If PictureBox29.BackColor = Color.Black Then B29 = "1" Else B29 = "0"
        If PictureBox30.BackColor = Color.Black Then B30 = "1" Else B30 = "0"
        If PictureBox31.BackColor = Color.Black Then B31 = "1" Else B31 = "0"
        If PictureBox32.BackColor = Color.Black Then B32 = "1" Else B32 = "0"
        If PictureBox33.BackColor = Color.Black Then B33 = "1" Else B33 = "0"
        If PictureBox34.BackColor = Color.Black Then B34 = "1" Else B34 = "0"
        If PictureBox35.BackColor = Color.Black Then B35 = "1" Else B35 = "0"
        If PictureBox36.BackColor = Color.Black Then B36 = "1" Else B36 = "0"
        If PictureBox37.BackColor = Color.Black Then B37 = "1" Else B37 = "0"
        If PictureBox38.BackColor = Color.Black Then B38 = "1" Else B38 = "0"
        If PictureBox39.BackColor = Color.Black Then B39 = "1" Else B39 = "0"
        If PictureBox40.BackColor = Color.Black Then B40 = "1" Else B40 = "0"

        ' Each row string is "0B" plus five digits in cell order, which the sketch reads as a
        ' binary byte. For example, if only cells 1, 3 and 5 are black, S1 is 0B10101, which is
        ' 21. If only cells 2 and 4 are black, S1 is 0B01010, which is 10.
        S1 = "0B" & B1 & B2 & B3 & B4 & B5
        S2 = "0B" & B6 & B7 & B8 & B9 & B10
        S3 = "0B" & B11 & B12 & B13 & B14 & B15
        S4 = "0B" & B16 & B17 & B18 & B19 & B20
        S5 = "0B" & B21 & B22 & B23 & B24 & B25
        S6 = "0B" & B26 & B27 & B28 & B29 & B30
        S7 = "0B" & B31 & B32 & B33 & B34 & B35
        S8 = "0B" & B36 & B37 & B38 & B39 & B40

        'build arduino sketch
        If ComboBox1.SelectedIndex = 0 Then
            ' Index 0 is "Character size: 5 by 7". Only S1 to S7 are joined here, so any set cells
            ' in 36 to 40 are dropped. The array still holds eight bytes, as createChar reads eight,
            ' so the eighth row is left zero.
            TextBox1.Text &= "byte newChar[8] = {" & vbCrLf
            TextBox1.Text &= Indent & S1 & "," & vbCrLf & Indent & S2 & "," & vbCrLf & Indent & S3 & "," & vbCrLf & Indent & S4 & "," & vbCrLf & Indent & S5 & "," & vbCrLf & Indent & S6 & "," & vbCrLf & Indent & S7 'base b 5 by 7
        Else
            ' Any other index writes all eight rows, so S8, built from cells 36 to 40, becomes the
            ' last byte of newChar.
            TextBox1.Text &= "byte newChar[8] = {" & vbCrLf
            TextBox1.Text &= Indent & S1 & "," & vbCrLf & Indent & S2 & "," & vbCrLf & Indent & S3 & "," & vbCrLf & Indent & S4 & "," & vbCrLf & Indent & S5 & "," & vbCrLf & Indent & S6 & "," & vbCrLf & Indent & S7 & "," & vbCrLf & Indent & S8 'base b 5 by 8
        End If
        ' Both branches write their last row without a trailing comma; this line closes the array
        ' after whichever branch ran.
        TextBox1.Text &= vbCrLf & "};" & vbCrLf & vbCrLf

        TextBox1.Text &= "void setup() {" & vbCrLf
        ' Stores newChar as custom character 0. The same number is written by lcd.write(byte(0))
        ' below, so the two must stay equal for the new character to be shown. lcd.begin is always
        ' given 16 columns and 2 rows, whatever the interface.
        TextBox1.Text &= "    lcd.createChar(0, newChar);" & vbCrLf
        TextBox1.Text &= "    lcd.begin(16, 2);" & vbCrLf
        TextBox1.Text &= "    lcd.write(byte(0));" & vbCrLf
        TextBox1.Text &= "}" & vbCrLf

        TextBox1.Text &= vbCrLf
        ' The generated loop is empty, so the character is written once in setup and nothing
        ' further is sent.
        TextBox1.Text &= "void loop() {" & vbCrLf
        TextBox1.Text &= vbCrLf & "}" & vbCrLf

    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form of the application, not just this one.
    ''' </summary>
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

    Private Sub BtnAbout_Click(sender As Object, e As EventArgs) Handles btnAbout.Click
        ' ShowDialog opens FrmAbout modally, blocking input to this form until it closes.
        FrmAbout.ShowDialog()
    End Sub

    Private Sub BtnCopytoClipboard_Click(sender As Object, e As EventArgs) Handles btnCopytoClipboard.Click
        ' The clipboard is cleared and then given the full sketch text, exactly as Create last
        ' wrote it. The message box confirms this afterwards.
        Clipboard.Clear()
        Clipboard.SetText(TextBox1.Text)
        MsgBox("Text has been copied to the Clipboard :)", MsgBoxStyle.Information, "Text Copied to Clipboard")
    End Sub

    ''' <summary>
    ''' Restores only the default pin numbers; the cell pattern, size and interface choice are left
    ''' as they are.
    ''' </summary>
    Private Sub BtnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' A numeric control already at its default raises no ValueChanged, so Create runs only for
        ' pins that actually change. The text stays correct because unchanged pins already match
        ' it.
        RS = 12 : numRS.Value = 12
        EN = 11 : numEN.Value = 11
        D4 = 5 : numD4.Value = 5
        D5 = 4 : numD5.Value = 4
        D6 = 3 : numD6.Value = 3
        D7 = 2 : numD7.Value = 2
    End Sub

End Class
