' Stand-in for DevExpress's look-and-feel and appearance types, which can't be had here: only the
' members that BackupFilesApp's Form1 uses. Colours and font act on the control; the rest is kept.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace DevExpress.Utils

    Public Enum WordWrap
        Wrap
    End Enum

    Public Class AppearanceObject
        Private ReadOnly owner As Control

        Public Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Public Property BackColor() As Color
            Get
                Return owner.BackColor
            End Get
            Set(ByVal value As Color)
                owner.BackColor = value
            End Set
        End Property

        Public Property ForeColor() As Color
            Get
                Return owner.ForeColor
            End Get
            Set(ByVal value As Color)
                owner.ForeColor = value
            End Set
        End Property

        Public Property Font() As Font
            Get
                Return owner.Font
            End Get
            Set(ByVal value As Font)
                owner.Font = value
            End Set
        End Property

        Public Property BackColor2 As Color
        Public Property GradientMode As LinearGradientMode
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property WordWrap As WordWrap
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class UserLookAndFeel
        Public Property UseWindowsXPTheme As Boolean
    End Class

End Namespace
