''' <summary>
''' Main window: on load it titles itself and sets its icon from application info and resources,
''' then builds two command arrays from data files in the program's folder. Commands.DAT is read
''' line by line into arrayCommands. SystemCommands.DAT lines are split on "|", and those whose
''' stored or default Enabled value holds become "phrase|id" entries in arraySystemVoiceCommands.
''' Settings go through GetReg and SetReg under the program's title and a "Settings" section. After
''' the Options dialog closes, a set Profile_Reload flag is cleared and both arrays are rebuilt.
''' </summary>
Public Class Main
    Public ProgramName As String = My.Application.Info.Title
    ' Placeholder address: the product's web site is not known here.
    Public URL_HOME As String = "https://example.com/"
    Public ApplicationFolder As String = My.Application.Info.DirectoryPath
    Public iconProgram As Icon = My.Resources._icon
    Public imageBackground As Image = My.Resources._background
    Public imageProgram As Image = My.Resources._program
    Public image5Hyphen As Image = My.Resources._eldeVelLogo
    Public arrayCommands() As String
    Public formatBreak As String = "|"
    Public arraySystemVoiceCommands() As String
    Public Profile_Reload As Boolean = False

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = ProgramName
        Me.Icon = iconProgram
        Profile_Load()
    End Sub

    Private Sub Profile_Load()
        ' ReadAllLines throws if the file is missing, so loading stops here without it.
        FileToArray(ApplicationFolder & "\Commands.DAT", arrayCommands)

        ' Stored settings, written by Options, override the file's Enabled and voice phrases.
        Dim arraySystemCommands() As String = Nothing
        Dim enabledCommands As New List(Of String)
        FileToArray(ApplicationFolder & "\SystemCommands.DAT", arraySystemCommands)
        ' Each line needs at least three "|" fields: default Enabled text, default phrase, and an
        ' id naming the settings, so "True|wake|X" reads keys "scXEnabled" and "scXUser" and, if
        ' enabled, adds "wake|X".
        For Each systemCommand As String In arraySystemCommands
            Dim fields() As String = systemCommand.Split("|")
            ' CBool throws unless the stored or default text converts to a Boolean.
            If CBool(GetReg("sc" & fields(2) & "Enabled", fields(0))) Then
                enabledCommands.Add(GetReg("sc" & fields(2) & "User", fields(1)) & "|" & fields(2))
            End If
        Next
        arraySystemVoiceCommands = enabledCommands.ToArray()
    End Sub

    ''' <summary>
    ''' GetSetting returns defaultValue when no value is stored under name.
    ''' </summary>
    Public Function GetReg(ByVal name As String, ByVal defaultValue As Object) As String
        Return GetSetting(ProgramName, "Settings", name, defaultValue)
    End Function

    Public Sub SetReg(ByVal name As String, ByVal value As Object)
        SaveSetting(ProgramName, "Settings", name, value)
    End Sub

    ''' <summary>
    ''' ByRef, so the caller's variable is replaced by a new array holding one element per line.
    ''' </summary>
    Public Sub FileToArray(ByVal path As String, ByRef array() As String)
        array = IO.File.ReadAllLines(path)
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Using dialog As New Options
            dialog.ShowDialog()
        End Using
        ' The flag is reset before the reload so a later dialog closing starts from False.
        If Profile_Reload Then
            Profile_Reload = False
            Profile_Load()
        End If
    End Sub

    Private Sub CommandListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommandListToolStripMenuItem.Click
        CommandList.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub
End Class
