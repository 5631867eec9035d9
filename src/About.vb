Public Class About

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Images and icon are read from MainForm on each load, not stored in the designer.
        Me.BackgroundImage = MainForm.imageBackground
        PictureBox1.Image = MainForm.imageProgram
        PictureBox2.Image = MainForm.image5Hyphen
        Me.Icon = MainForm.iconProgram
        Label1.Text = "Program Version = " + Application.ProductVersion
        LinkLabel1.Text = "Visit Product Website"
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The shell opens the address in the user's default browser; on Unix xdg-open does, as
        ' Mono's Process.Start cannot open a web address itself.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", MainForm.URL_HOME)
        Else
            System.Diagnostics.Process.Start(MainForm.URL_HOME)
        End If
    End Sub

End Class
