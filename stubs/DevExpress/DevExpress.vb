' Stand-in for DevExpress WinForms, which no registry here serves: only the members the program calls.
' Skins are kept by name; nothing is painted, the window system draws the form.

Namespace DevExpress.Skins

    Public Class SkinManager

        Friend Shared ReadOnly Skins As New List(Of String) From {"DevExpress Style"}

        ''' <summary>
        ''' Form skins are a renderer's work, which this stand-in does not do.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
        End Sub

    End Class

End Namespace

Namespace DevExpress.UserSkins

    Public Class BonusSkins

        Public Shared Sub Register()
            If Not Skins.SkinManager.Skins.Contains("Metropolis") Then Skins.SkinManager.Skins.Add("Metropolis")
        End Sub

    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel

        Private _skinName As String = "DevExpress Style"

        ''' <summary>
        ''' The application's look and feel.
        ''' </summary>
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel

        Public Property UseDefaultLookAndFeel As Boolean = True

        ''' <summary>
        ''' Takes only a registered skin; otherwise the skin it has stays.
        ''' </summary>
        Public Property SkinName As String
            Get
                Return _skinName
            End Get
            Set(ByVal value As String)
                If Skins.SkinManager.Skins.Contains(value) Then _skinName = value
            End Set
        End Property

        Public Sub SetSkinStyle(ByVal skinName As String)
            Me.SkinName = skinName
        End Sub

    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits System.Windows.Forms.Form

        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel

    End Class

End Namespace
