<Collection("StandIn")>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithTheConfiguredViewAndFont()
        ' fmMain is the form My.Application starts; its Load reads the settings (DefaultView Text,
        ' DefaultFont, DefaultDoDetails) and shows the view in the right pane
        Using f As New fmMain
            f.Show()
            Application.DoEvents()
            Assert.True(f.Visible)
            Dim split As SplitContainer = CType(f.Controls.Find("SplitContainer1", True)(0), SplitContainer)
            Assert.IsType(Of TextBox)(split.Panel2.Controls(0))
            Assert.Equal(8.25F, f.Font.SizeInPoints)
        End Using
    End Sub

End Class
