' Stand-in for the DevExpress tab control, which can't be had here: Windows Forms tabs, with the
' members that BackupFilesApp's Form1 uses.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Property PaintStyleName As String

        Public Property SelectedTabPage() As XtraTabPage
            Get
                Return SelectedTab
            End Get
            Set(ByVal value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
    End Class

End Namespace
