Imports System.Reflection
Imports LCDCC

''' <summary>
''' One test for each job of Form1 (shared/JOBS.md), driven through its controls as a user does.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Eight spaces that the sketch puts before each array row; the assertions compare exact text,
    ''' so this width must match what Form1 writes.
    ''' </summary>
    Private Const Indent As String = "        "

    ''' <summary>
    ''' The character array as Create writes it, from its rows: eight bytes, as createChar reads
    ''' eight, with seven rows or eight.
    ''' </summary>
    Private Shared Function CharArray(ParamArray rows() As String) As String
        ' Rows are joined with comma, line break and indent, so the last row has no trailing
        ' comma; for example, CharArray("0B10101", "0B00000") gives the header line, then
        ' "0B10101," and "0B00000" on indented lines, then "};". The declared size stays 8 even
        ' when seven rows are passed.
        Return "byte newChar[8] = {" & vbCrLf & Indent & String.Join("," & vbCrLf & Indent, rows) & vbCrLf & "};" & vbCrLf
    End Function

    Private Shared Function Cell(form As Form1, n As Integer) As PictureBox
        ' The Controls indexer searches only the form's direct children by name, so this finds a
        ' cell only if PictureBoxn sits on the form itself; a missing name yields Nothing and the
        ' caller fails on use.
        Return CType(form.Controls("PictureBox" & n), PictureBox)
    End Function

    ''' <summary>Raises a cell's Click event, as a mouse click on it does.</summary>
    Private Shared Sub ClickCell(form As Form1, n As Integer)
        ' OnClick is protected, so it is reached by reflection on Control; invoking it runs the
        ' cell's Click handlers without the window needing real mouse input.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Cell(form, n), {EventArgs.Empty})
    End Sub

    Private Shared Function Shown() As Form1
        ' The form is driven directly, without the application framework; Show raises Load, so
        ' whatever Form1 sets up there is in place before a test touches its controls.
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Runs the program as its start does and calls act once its main window is shown. Returns
    ''' False when the program had to be closed from outside because it did not end within 5 s.
    ''' </summary>
    Private Shared Function RunProgram(act As Action(Of Form1)) As Boolean
        ' ended stays True unless the guard fires; started keeps act from running more than once,
        ' because Application.Idle is raised every time the message loop empties.
        Dim started As Boolean, ended As Boolean = True
        Dim guard As New Timer With {.Interval = 5000}
        Dim idle As EventHandler = Sub()
                                       Dim main = Application.OpenForms.OfType(Of Form1).FirstOrDefault()
                                       ' Idle can fire before the main window exists or is
                                       ' visible, so act waits until a visible Form1 is open.
                                       If started OrElse main Is Nothing OrElse Not main.Visible Then Return
                                       started = True
                                       AddHandler guard.Tick, Sub()
                                                                  ' If act has not ended the program after 5000 ms,
                                                                  ' the guard marks the run as failed and closes the
                                                                  ' main window so Run returns instead of hanging the
                                                                  ' test.
                                                                  guard.Stop() : ended = False : main.Close()
                                                              End Sub
                                       guard.Start()
                                       act(main)
                                   End Sub
        ' Subscribed before Run so the first idle after startup is seen; act then runs on the
        ' program's own UI thread.
        AddHandler Application.Idle, idle
        Try
            Dim app As New LCDCC.My.MyApplication()
            ' Run starts the program as its real start does and blocks until it exits, so every
            ' check on the window has to happen inside act.
            app.Run(New String() {})
        Finally
            ' Application.Idle is a shared event, so the handler is removed even when Run throws;
            ' otherwise a later run would call this act again.
            RemoveHandler Application.Idle, idle
            guard.Dispose()
        End Try
        Return ended
    End Function

    ''' <summary>Closes the next window other than Form1 that opens, and returns its title.</summary>
    Private Shared Function CloseDialog(close As Action(Of Form)) As Func(Of String)
        ' title stays Nothing if no other window is seen, which makes the caller's equality
        ' assertion fail.
        Dim title As String = Nothing
        ' A forms Timer ticks on the message loop, so it still fires while the triggering click is
        ' blocked inside a modal window's own loop.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' The open forms are copied to a list first, because closing a
                                   ' form removes it from Application.OpenForms during the loop.
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If Not TypeOf f Is Form1 AndAlso f.Visible Then
                                           ' Stopped before close is called, so a later tick
                                           ' cannot close a second window.
                                           timer.Stop()
                                           title = f.Text
                                           close(f)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        ' A function is returned so the caller reads the title only after the click that opened
        ' the window has returned.
        Return Function() title
    End Function

    <Fact>
    Public Sub StartShowsVersionCopyrightAndDefaultSketch()
        Dim title As String = Nothing, copyright As String = Nothing, sketch As String = Nothing
        ' Values are read inside act because the window is gone once Run returns; clicking Exit
        ' ends the run, so RunProgram returns True.
        Assert.True(RunProgram(Sub(main)
                       title = main.Text : copyright = main.Label1.Text : sketch = main.TextBox1.Text
                       main.btnExit.PerformClick()
                   End Sub))

        Assert.Equal("LCD Character Creator for Arduino v" & GetType(Form1).Assembly.GetName().Version.ToString() & " (" & Form1.ProgDate & ") - FREEWARE", title)
        Assert.Equal("Copyright © 2017-" & Now.Year & " Jordan Reed - All rights reserved.", copyright)
        ' With no cell set, the default eight-row layout gives eight rows of "0B" followed by five
        ' zero bits.
        Dim zero = "0B00000"
        Assert.Equal("#include <LiquidCrystal.h>" & vbCrLf & vbCrLf &
                     "//LiquidCrystal lcd(RS,EN,D4,D5,D6,D7);" & vbCrLf &
                     "LiquidCrystal lcd(12, 11, 5, 4, 3, 2);" & vbCrLf & vbCrLf &
                     CharArray(zero, zero, zero, zero, zero, zero, zero, zero) & vbCrLf &
                     "void setup() {" & vbCrLf &
                     "    lcd.createChar(0, newChar);" & vbCrLf &
                     "    lcd.begin(16, 2);" & vbCrLf &
                     "    lcd.write(byte(0));" & vbCrLf &
                     "}" & vbCrLf & vbCrLf &
                     "void loop() {" & vbCrLf & vbCrLf & "}" & vbCrLf, sketch)
    End Sub

    <Fact>
    Public Sub ClickingCellsTogglesThemAndTheirRow()
        Using form = Shown()
            ' Cells 1 to 5 form the first row, one bit each with cell 1 as the highest bit: cells
            ' 1, 3 and 5 give 0B10101, and clicking 3 again clears the middle bit, giving 0B10001.
            ' Matching "{" before the row checks that it is the first row.
            ClickCell(form, 1) : ClickCell(form, 3) : ClickCell(form, 5)
            Assert.Equal(Color.Black, Cell(form, 3).BackColor)
            Assert.Contains("{" & vbCrLf & Indent & "0B10101," & vbCrLf, form.TextBox1.Text)

            ClickCell(form, 3)
            Assert.Equal(Color.White, Cell(form, 3).BackColor)
            Assert.Contains("{" & vbCrLf & Indent & "0B10001," & vbCrLf, form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FiveBySevenHidesAndLeavesOutTheBottomRow()
        Using form = Shown()
            ' Cell 36 starts the eighth row (cells 36 to 40). It is set before index 0 is chosen,
            ' to show that the row is left out of the seven-row array yet kept, and returns as
            ' 0B10000 when index 1 restores eight rows.
            ClickCell(form, 36)
            Dim zero = "0B00000"

            form.ComboBox1.SelectedIndex = 0
            For n = 36 To 40
                Assert.False(Cell(form, n).Visible)
            Next
            Assert.Contains(CharArray(zero, zero, zero, zero, zero, zero, zero), form.TextBox1.Text)

            form.ComboBox1.SelectedIndex = 1
            For n = 36 To 40
                Assert.True(Cell(form, n).Visible)
            Next
            Assert.Contains(CharArray(zero, zero, zero, zero, zero, zero, zero, "0B10000"), form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PinsWriteTheConstructorInOrder()
        Using form = Shown()
            ' Six distinct values, so the assertion also checks the constructor order RS, EN, D4,
            ' D5, D6, D7.
            form.numRS.Value = 7 : form.numEN.Value = 8 : form.numD4.Value = 9
            form.numD5.Value = 10 : form.numD6.Value = 13 : form.numD7.Value = 14
            Assert.Contains("LiquidCrystal lcd(7, 8, 9, 10, 13, 14);", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WiringSwitchesBetweenI2CAndNormal()
        Using form = Shown()
            ' Choosing I2C swaps the include and constructor lines, drops the pin constructor and
            ' disables GroupBox2; going back restores all three.
            form.RadioButton2.Checked = True
            Assert.StartsWith("#include <LiquidCrystal_I2C.h>" & vbCrLf & vbCrLf & "//LiquidCrystal_I2C lcd(Addr,Cols,Rows);" & vbCrLf & "LiquidCrystal_I2C lcd(0x3F,16,2);", form.TextBox1.Text)
            Assert.DoesNotContain("LiquidCrystal lcd(", form.TextBox1.Text)
            Assert.False(form.GroupBox2.Enabled)

            form.RadioButton1.Checked = True
            Assert.StartsWith("#include <LiquidCrystal.h>" & vbCrLf & vbCrLf & "//LiquidCrystal lcd(RS,EN,D4,D5,D6,D7);" & vbCrLf & "LiquidCrystal lcd(12, 11, 5, 4, 3, 2);", form.TextBox1.Text)
            Assert.DoesNotContain("I2C", form.TextBox1.Text)
            Assert.True(form.GroupBox2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SetAllAndClearAllReachTheHiddenRow()
        Using form = Shown()
            ' With seven rows shown, Set All still blackens all 40 cells, but the array lists only
            ' seven rows of ones. Clear All is then checked for also clearing the eighth row.
            form.ComboBox1.SelectedIndex = 0
            form.btnSelectAll.PerformClick()
            For n = 1 To 40
                Assert.Equal(Color.Black, Cell(form, n).BackColor)
            Next
            Dim one = "0B11111"
            Assert.Contains(CharArray(one, one, one, one, one, one, one), form.TextBox1.Text)

            form.btnClearAll.PerformClick()
            form.ComboBox1.SelectedIndex = 1
            For n = 1 To 40
                Assert.Equal(Color.White, Cell(form, n).BackColor)
            Next
            Dim zero = "0B00000"
            Assert.Contains(CharArray(zero, zero, zero, zero, zero, zero, zero, zero), form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetRestoresTheDefaultPins()
        Using form = Shown()
            form.numRS.Value = 7 : form.numEN.Value = 8 : form.numD4.Value = 9
            form.numD5.Value = 10 : form.numD6.Value = 13 : form.numD7.Value = 14
            ' After pins are changed, Reset must restore both the six controls and the constructor
            ' line to 12, 11, 5, 4, 3, 2.
            form.btnReset.PerformClick()
            Assert.Equal({12D, 11D, 5D, 4D, 3D, 2D}, {form.numRS.Value, form.numEN.Value, form.numD4.Value, form.numD5.Value, form.numD6.Value, form.numD7.Value})
            Assert.Contains("LiquidCrystal lcd(12, 11, 5, 4, 3, 2);", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyPutsTheSketchOnTheClipboardAndSaysSo()
        Using form = Shown()
            ClickCell(form, 2)
            ' Set up before the click, because the click blocks until the message window is
            ' closed.
            Dim message = CloseDialog(Sub(f) f.Close())
            form.btnCopytoClipboard.PerformClick()
            Assert.Equal("Text Copied to Clipboard", message())
            Assert.Equal(form.TextBox1.Text, Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensModallyAndOkClosesIt()
        Using form = Shown()
            Dim version As String = Nothing, modal As Boolean
            Dim about As FrmAbout = Nothing
            ' Modal state and version label are captured before OK is pressed; afterwards the
            ' window is no longer shown.
            Dim title = CloseDialog(Sub(f)
                                        about = CType(f, FrmAbout)
                                        modal = about.Modal : version = about.lblVersion.Text
                                        about.btnOK.PerformClick()
                                    End Sub)
            form.btnAbout.PerformClick()
            Assert.Equal("About", title())
            Assert.True(modal)
            Assert.Equal("Version " & GetType(Form1).Assembly.GetName().Version.ToString() & " (" & Form1.ProgDate & ")", version)
            Assert.False(about.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        ' True means Exit ended the program before the guard fired, and no window may remain open
        ' afterwards.
        Assert.True(RunProgram(Sub(main) main.btnExit.PerformClick()))
        Assert.Empty(Application.OpenForms)
    End Sub

End Class
