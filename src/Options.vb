''' <summary>
''' Options dialog that loads program settings from the registry through MainForm.GetReg, with
''' built-in defaults, and writes them back through SetReg. Its system-commands grid is first filled
''' from SystemCommands.DAT and then overlaid with any per-command registry values. The canceled
''' flag decides whether closing saves: OK and Cancel set it before closing, so any other way of
''' closing the window saves the settings as OK would. SC_modified limits rewriting the command
''' table, and raising Profile_Reload, to sessions where a grid cell actually changed.
''' </summary>
Public Class Options

    Dim canceled As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = MainForm.ProgramName & " - Options"
        Me.Icon = MainForm.iconProgram
        Me.CheckBoxRescanTimer.Checked = CBool(MainForm.GetReg("RescanTimerEnable", True))
        Me.NumericUpDownSeconds.Value = CDec(MainForm.GetReg("RescanTimerSeconds", 300))
        Me.NumericUpDownDelay.Value = CDec(MainForm.GetReg("CommandDelayTimerSeconds", 100))
        Me.tbTextEditor.Text = Main.GetReg("txtEditor", "C:\WINDOWS\NOTEPAD.EXE")
        Me.TextBoxWindowTitle.Text = Main.GetReg("TextBoxWindowTitle", "MVC %c %v")
        Me.TextBoxListenOff.Text = Main.GetReg("TextBoxListenOff", "Commands now ignored")
        Me.TextBoxListenOn.Text = Main.GetReg("TextBoxListenOn", "Commands now accepted")
        Me.CheckBoxIgnoreStartup.Checked = CBool(MainForm.GetReg("CheckBoxIgnoreStartup", False))

        '// populate the system commands table
        Dim rowIndex As Integer
        ' Each array element becomes one grid row split on "|": cell 0 holds the enabled flag,
        ' cell 1 the user value and cell 2 the key used to build registry names.
        MainForm.FileToArray(MainForm.ApplicationFolder & "\SystemCommands.DAT", arraySystemCommands)

        '// remove byte order mark chars
        arraySystemCommands(0) = arraySystemCommands(0).TrimStart("ï")
        arraySystemCommands(0) = arraySystemCommands(0).TrimStart("»")
        arraySystemCommands(0) = arraySystemCommands(0).TrimStart("¿")

        ' Clears any existing rows so the grid holds only the entries read from the file.
        Me.dvSystemCommands.RowCount = 0
        For rowIndex = 0 To arraySystemCommands.Length - 1
            Me.dvSystemCommands.Rows.Add(arraySystemCommands(rowIndex).Split("|"))
        Next

        For rowIndex = 0 To Me.dvSystemCommands.RowCount - 1
            ' The file's cell value acts as the default. For example, a cell 2 of "Shutdown" reads
            ' the keys "scShutdownEnabled" and "scShutdownUser".
            Me.dvSystemCommands.Rows(rowIndex).Cells(0).Value = CBool(MainForm.GetReg("sc" & Me.dvSystemCommands.Rows(rowIndex).Cells(2).Value & "Enabled", Me.dvSystemCommands.Rows(rowIndex).Cells(0).Value))
            Me.dvSystemCommands.Rows(rowIndex).Cells(1).Value = MainForm.GetReg("sc" & Me.dvSystemCommands.Rows(rowIndex).Cells(2).Value & "User", Me.dvSystemCommands.Rows(rowIndex).Cells(1).Value)
        Next
        ' Assigning cell values above raises CellValueChanged, which sets the flag. Resetting it
        ' here keeps an unedited table from being rewritten and reloaded on close.
        SC_modified = False
    End Sub

    Private Sub Options_FormClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        '// if the user did not OK the settings, then save them for them
        If canceled = False Then
            ' The canceled flag keeps this from repeating, because OK_Click sets it to True before
            ' it calls Close again.
            OK_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Dim f As Integer
        MainForm.SetReg("RescanTimerEnable", Me.CheckBoxRescanTimer.Checked)
        MainForm.SetReg("RescanTimerSeconds", Me.NumericUpDownSeconds.Value)
        MainForm.SetReg("CommandDelayTimerSeconds", Me.NumericUpDownDelay.Value)
        Main.SetReg("txtEditor", Me.tbTextEditor.Text)
        Main.SetReg("TextBoxListenOff", Me.TextBoxListenOff.Text)
        Main.SetReg("TextBoxListenOn", Me.TextBoxListenOn.Text)
        Main.SetReg("TextBoxWindowTitle", Me.TextBoxWindowTitle.Text)


        Main.SetReg("CheckBoxIgnoreStartup", Me.CheckBoxIgnoreStartup.Checked)

        ' Command rows are saved under the same "sc" & key names that Options_Load reads.
        If SC_modified = True Then
            For f = 0 To Me.dvSystemCommands.RowCount - 1
                MainForm.SetReg("sc" & Me.dvSystemCommands.Rows(f).Cells(2).Value & "Enabled", Me.dvSystemCommands.Rows(f).Cells(0).Value)
                MainForm.SetReg("sc" & Me.dvSystemCommands.Rows(f).Cells(2).Value & "User", Me.dvSystemCommands.Rows(f).Cells(1).Value)
            Next

            ' Raised only when the command table changed, so the main form reloads the profile
            ' only after edits.
            MainForm.Profile_Reload = True

        End If
        ' Set before Close so that the Closing handler does not save a second time.
        canceled = True
        Me.Close()

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Marks the close as deliberate, so Options_FormClosing discards the edits instead of
        ' saving them.
        canceled = True
        Me.Close()
    End Sub

    Private Sub NumericUpDownSeconds_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.NumericUpDownSeconds.Text < 100 Then
            MsgBox("You have set the interval to a value less than 15 seconds." & vbNewLine & vbNewLine & "This will cause the process list to refresh very fast", MsgBoxStyle.Critical, "Warning")
        End If
    End Sub

    ''' <summary>
    ''' Holds the raw lines of SystemCommands.DAT, indexed from 0, and is filled in Options_Load.
    ''' </summary>
    Dim arraySystemCommands() As String
    ''' <summary>
    ''' Set to True by any grid cell edit and checked by OK_Click to decide whether to rewrite the
    ''' command keys.
    ''' </summary>
    Dim SC_modified As Boolean = False
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        OpenFileDialog1.InitialDirectory = Application.StartupPath
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.DefaultExt = ".EXE"
        OpenFileDialog1.Title = "Choose Your Text Editor"
        OpenFileDialog1.Multiselect = False
        OpenFileDialog1.Filter = "PROGRAM FILES(*.EXE)|*.EXE|All files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True
        ' The editor path changes only when the dialog returns OK, so cancelling the dialog keeps
        ' the current text.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.tbTextEditor.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub dvSystemCommands_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dvSystemCommands.CellValueChanged
        SC_modified = True
    End Sub


End Class
