<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test drives the program's own windows under Xvfb, through the main window's menu.
Public Class ProgramTests
    Private ReadOnly main As Main

    Public Sub New()
        Try
            ' DeleteSetting raises ArgumentException when nothing is stored yet, which is ignored
            ' so every case starts from the data files' defaults.
            DeleteSetting(My_Voice_Controller.My.Forms.Main.ProgramName)
        Catch ex As ArgumentException
        End Try
        ' A new main window for each test, loading the settings and files afresh.
        My_Voice_Controller.My.Forms.Main = Nothing
        main = My_Voice_Controller.My.Forms.Main
        main.Show()
    End Sub

    ' Runs action on the dialog of type T once the code under test has shown it modally.
    Private Shared Sub OnDialog(Of T As Form)(ByVal action As Action(Of T))
        ' The code under test blocks in ShowDialog, so the handler must be queued before that
        ' call; this Forms timer ticks on the UI thread's message loop, which the modal dialog
        ' keeps running.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   ' A form can be in OpenForms before it is shown, so the visible
                                   ' check waits until the modal loop has really started.
                                   If dialog IsNot Nothing AndAlso dialog.Visible Then
                                       ' Disposed before action runs, so action runs once even if
                                       ' it opens another dialog and pumps messages.
                                       timer.Dispose()
                                       action(dialog)
                                   End If
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Opens the command list, takes column 1 of each row whose column 0 is "System", and closes
    ''' the list again.
    ''' </summary>
    Private Function SystemTriggers() As String()
        main.CommandListToolStripMenuItem.PerformClick()
        Dim list As CommandList = My_Voice_Controller.My.Forms.CommandList
        Dim triggers = list.dvCommands.Rows.Cast(Of DataGridViewRow)().
            Where(Function(row) row.Cells(0).Value = "System").Select(Function(row) CStr(row.Cells(1).Value)).ToArray()
        list.Close()
        Return triggers
    End Function

    <Fact>
    Public Sub ProgramStartsWithSplashScreenThenMainWindow()
        ' Closing the constructor's window lets Application.Run create and show its own splash and
        ' main form.
        main.Close()
        Dim splash As Image = Nothing
        Dim shown As Main = Nothing
        OnDialog(Of SplashScreen)(Sub(dialog) splash = dialog.BackgroundImage)
        OnDialog(Of Main)(Sub(dialog)
                              shown = dialog
                              dialog.Close()
                          End Sub)
        ' Run blocks until the main form closes, which the second handler does once it has
        ' captured it.
        My_Voice_Controller.My.Application.Run(New String() {})
        Assert.NotNull(splash)
        Assert.Equal(shown.ProgramName, shown.Text)
        Assert.Same(shown.iconProgram, shown.Icon)
        Assert.NotNull(shown.iconProgram)
        Assert.NotNull(shown.imageBackground)
        Assert.NotNull(shown.imageProgram)
        Assert.NotNull(shown.image5Hyphen)
    End Sub

    <Fact>
    Public Sub CommandListShowsEveryCommandWholeAndKeepsItsSize()
        main.CommandListToolStripMenuItem.PerformClick()
        Dim list As CommandList = My_Voice_Controller.My.Forms.CommandList
        Dim rows = list.dvCommands.Rows.Cast(Of DataGridViewRow)().ToArray()
        Assert.Equal({"User", "User", "User", "User", "System", "System"}, rows.Select(Function(row) CStr(row.Cells(0).Value)))
        ' The fourth example command has five command/action pairs; the last one is listed too.
        Assert.Equal("Keys", rows(3).Cells(10).Value)
        Assert.Equal("{ESC}", rows(3).Cells(11).Value)
        Assert.Equal("accept commands,start listening", rows(4).Cells(1).Value)
        ' Set before closing and checked after reopening, so the form must keep its size across a
        ' close.
        list.Size = New Size(700, 300)
        list.Close()

        main.CommandListToolStripMenuItem.PerformClick()
        list = My_Voice_Controller.My.Forms.CommandList
        Assert.Equal(New Size(700, 300), list.Size)
        list.Close()
    End Sub

    <Fact>
    Public Sub OptionsKeepsGeneralSettingOnOkOrCloseAndDiscardsItOnCancel()
        ' Records the text each later dialog opens with, showing what the previous close kept.
        Dim seen As New List(Of String)
        OnDialog(Of Options)(Sub(dialog)
                                 dialog.TextBoxListenOn.Text = "Listening now"
                                 dialog.BtnOK.PerformClick()
                             End Sub)
        ' Opens the first dialog; OK saves "Listening now", the second dialog discards "Discarded"
        ' by Cancel, the third saves "Closed" by closing, and the fourth only reads.
        main.OptionsToolStripMenuItem.PerformClick()
        OnDialog(Of Options)(Sub(dialog)
                                 seen.Add(dialog.TextBoxListenOn.Text)
                                 dialog.TextBoxListenOn.Text = "Discarded"
                                 dialog.BtnCancel.PerformClick()
                             End Sub)
        main.OptionsToolStripMenuItem.PerformClick()
        ' Closing the dialog without OK or Cancel saves, as OK does.
        OnDialog(Of Options)(Sub(dialog)
                                 seen.Add(dialog.TextBoxListenOn.Text)
                                 dialog.TextBoxListenOn.Text = "Closed"
                                 dialog.Close()
                             End Sub)
        main.OptionsToolStripMenuItem.PerformClick()
        OnDialog(Of Options)(Sub(dialog)
                                 seen.Add(dialog.TextBoxListenOn.Text)
                                 dialog.BtnCancel.PerformClick()
                             End Sub)
        ' Opens the fourth dialog purely to read back the text kept by the third.
        main.OptionsToolStripMenuItem.PerformClick()
        Assert.Equal({"Listening now", "Listening now", "Closed"}, seen)
    End Sub

    <Fact>
    Public Sub OptionsSystemCommandEditsReachCommandListAfterOk()
        ' With no stored settings both system commands are enabled with their default phrases.
        Assert.Equal({"accept commands,start listening", "ignore commands,stop listening"}, SystemTriggers())
        Dim shownEnabled As Object = Nothing
        OnDialog(Of Options)(Sub(dialog)
                                 shownEnabled = dialog.dvSystemCommands.Rows(1).Cells(0).Value
                                 ' Renames row 0's phrase and unchecks row 1's Enabled, so only
                                 ' row 0 should stay listed.
                                 dialog.dvSystemCommands.Rows(0).Cells(1).Value = "wake up"
                                 dialog.dvSystemCommands.Rows(1).Cells(0).Value = False
                                 dialog.BtnOK.PerformClick()
                             End Sub)
        main.OptionsToolStripMenuItem.PerformClick()
        ' Mono's check box cell shows a text "True" as unchecked: the grid must hold a Boolean.
        Assert.True(True.Equals(shownEnabled))
        ' False either way once the click returns, since the handler clears the flag before
        ' reloading.
        Assert.False(main.Profile_Reload)
        Assert.Equal({"wake up"}, SystemTriggers())
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramVersion()
        Dim version As String = Nothing
        Dim image As Image = Nothing
        OnDialog(Of About)(Sub(dialog)
                               version = dialog.Label1.Text
                               image = dialog.PictureBox1.Image
                               dialog.Close()
                           End Sub)
        main.AboutToolStripMenuItem.PerformClick()
        ' Index 0 throws if the assembly carries no informational version attribute.
        Dim programVersion As Reflection.AssemblyInformationalVersionAttribute =
            GetType(Main).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyInformationalVersionAttribute), False)(0)
        ' The label must read "Program Version = " followed by that attribute's text.
        Assert.Equal("Program Version = " & programVersion.InformationalVersion, version)
        Assert.Same(main.imageProgram, image)
    End Sub
End Class
