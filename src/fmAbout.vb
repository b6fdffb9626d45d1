''' <summary>
''' Fills in an about dialog and reacts to its controls: on load it adds the running assembly's
''' version and runtime version to two labels, the two links open through the shell, and OK closes
''' the form.
''' </summary>
Public Class fmAbout

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llEmail.LinkClicked
        ' Starting a mailto URI makes the shell open the default mail handler.
        System.Diagnostics.Process.Start("mailto:author@mail.example")
    End Sub

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Appends rather than assigns, so the label's designer text acts as a prefix.
        lbVersion.Text = lbVersion.Text + Reflection.Assembly.GetExecutingAssembly().GetName.Version.ToString()
        lbFramework.Text = lbFramework.Text + Reflection.Assembly.GetExecutingAssembly().ImageRuntimeVersion
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llHome.LinkClicked
        System.Diagnostics.Process.Start("http://www.homepage.example")
    End Sub
End Class
