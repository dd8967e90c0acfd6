Imports System.Windows.Forms
Imports DevExpress.LookAndFeel
Imports Train_Enquiry_And_Live_Status
Imports Xunit

Public Class DashboardTests

    ''' <summary>
    ''' Start: the main window opens, made as My.Forms makes it for My.Application.
    ''' </summary>
    <Fact>
    Public Sub StartOpensTheMainWindow()
        Using form As New Dashboard()
            Assert.Equal("Train Enquiry And Live Status", form.Text)
            ' The SkinName setter ignores unregistered names, so this passes only if
            ' BonusSkins.Register added "Metropolis" before the form set it.
            Assert.Equal("Metropolis", form.LookAndFeel.SkinName)
            Assert.False(form.LookAndFeel.UseDefaultLookAndFeel)
            ' Default is a separate shared instance, so it keeps its initial skin unless something
            ' set a registered skin on it.
            Assert.Equal("DevExpress Style", UserLookAndFeel.Default.SkinName)
            Assert.NotNull(form.Icon)
            ' Fails unless the form holds exactly one control, and that control's type is exactly
            ' WebBrowser.
            Dim browser = Assert.IsType(Of WebBrowser)(Assert.Single(form.Controls))
            Assert.Equal(DockStyle.Fill, browser.Dock)
        End Using
    End Sub

End Class
