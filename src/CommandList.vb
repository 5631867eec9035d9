''' <summary>
''' Shows the user's and the system's voice commands in a grid and keeps the window's position and
''' size between sessions. On load it restores the bounds through MainForm.GetReg, sizes the grid
''' from the user command with the most fields, and then adds one row per user command and one per
''' system command. On closing it stores the bounds with SetReg. Any exception during loading is
''' reported in a message box.
''' </summary>
Public Class CommandList
    Private Sub CommandList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim rowString As String
        Dim maxColumns As Integer
        Dim arrayCommand() As String
        Try
            Me.Left = MainForm.GetReg("clLEFT", Me.Left)
            Me.Top = MainForm.GetReg("clTOP", Me.Top)
            Me.Width = MainForm.GetReg("clWIDTH", Me.Width)
            Me.Height = MainForm.GetReg("clHEIGHT", Me.Height)

            'Determine total number of columns needed
            Dim n As Integer
            maxColumns = 0
            For n = 0 To MainForm.arrayCommands.Length - 1
                arrayCommand = MainForm.arrayCommands(n).Replace(MainForm.formatBreak, vbTab).Split(CChar(vbTab))
                ' Fields are counted as the rows below split them, formatBreak as a tab. The division
                ' is floating point: 5 fields give 2.5, so maxColumns becomes CInt(3.5) = 4 and the
                ' grid gets 3 command/action pairs.
                If maxColumns < (arrayCommand.Length / 2) Then
                    maxColumns = CInt((arrayCommand.Length / 2) + 1)
                End If
            Next

            'Add Headers
            dvCommands.ColumnCount = 0
            dvCommands.Columns.Add("Type", "Type")
            dvCommands.Columns(0).Width = 70
            dvCommands.Columns.Add("Voice Trigger", "Voice Trigger")
            Dim counter As Integer
            ' This adds maxColumns - 1 pairs of columns after Type and Voice Trigger. With no user
            ' commands, maxColumns stays 0, the loop does not run, and only those two columns
            ' remain.
            For counter = 1 To maxColumns - 1
                dvCommands.Columns.Add("Command" & counter.ToString, "Command " & counter.ToString)
                dvCommands.Columns.Add("Action" & counter.ToString, "Action " & counter.ToString)
            Next

            'Add Rows
            dvCommands.RowCount = 0
            Dim a As Integer
            For a = 0 To MainForm.arrayCommands.Length - 1
                ' The row is "User" followed by the command's fields in order. The first field
                ' lands under Voice Trigger and the rest alternate between Command and Action
                ' columns.
                rowString = "User" + vbTab + MainForm.arrayCommands(a).Replace(MainForm.formatBreak, vbTab)
                dvCommands.Rows.Add(rowString.Split(CChar(vbTab)))
            Next
            Dim c As Integer
            For c = 0 To MainForm.arraySystemVoiceCommands.Length - 1
                ' Only the text before the first "|" is shown. A system entry therefore fills the
                ' Voice Trigger column unless that text itself contains tabs.
                rowString = "System" + vbTab + MainForm.arraySystemVoiceCommands(c).Split(CChar("|"))(0)
                dvCommands.Rows.Add(rowString.Split(CChar(vbTab)))
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CommandList_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A minimized window's bounds are not stored. Each value is saved only when it is
        ' positive, so a position of 0 or a negative one keeps the earlier setting.
        If Me.WindowState <> Windows.Forms.FormWindowState.Minimized Then
            If (Me.Left > 0) Then
                MainForm.SetReg("clLEFT", Me.Left)
            End If
            If (Me.Top > 0) Then
                MainForm.SetReg("clTOP", Me.Top)
            End If
            If (Me.Width > 0) Then
                MainForm.SetReg("clWIDTH", Me.Width)
            End If
            If (Me.Height > 0) Then
                MainForm.SetReg("clHEIGHT", Me.Height)
            End If
        End If
    End Sub

End Class
