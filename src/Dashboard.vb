Imports DevExpress.LookAndFeel
Imports DevExpress.Skins

Public Class Dashboard

    Public Sub New()

        ' This call is required by the designer.
        InitSkins()
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Must run before InitializeComponent, which assigns this form's own skin name.
    ''' </summary>
    Public Sub InitSkins()
        SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
        UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")

    End Sub

End Class
