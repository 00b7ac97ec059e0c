' Stand-in for the DevExpress editors, which can't be had here: each one is the Windows Forms
' control beneath it, with the members that BackupFilesApp's Form1 uses.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    ''' <summary>An editor's Properties: styles are kept, Caption and Appearance act on the editor.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Private ReadOnly owner As Control

        Public Sub New(ByVal owner As Control)
            Me.owner = owner
            Appearance = New AppearanceObject(owner)
        End Sub

        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public ReadOnly Property Appearance As AppearanceObject

        Public Property Caption() As String
            Get
                Return owner.Text
            End Get
            Set(ByVal value As String)
                owner.Text = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class StyleController
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property BorderStyle As BorderStyles
        Public Property ButtonsStyle As BorderStyles
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextEdit
        Inherits TextBox

        Public ReadOnly Property Properties As New RepositoryItem(Me)
        Public Property StyleController As StyleController

        Public Property EditValue() As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
        End Sub
    End Class

    Public Class DateEdit
        Inherits DateTimePicker

        Public ReadOnly Property Properties As New RepositoryItem(Me)
        Public Property StyleController As StyleController

        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub

        Protected Overrides ReadOnly Property DefaultSize() As Size
            Get
                Return New Size(110, 20)
            End Get
        End Property

        Public Property EditValue() As Object
            Get
                Return Value
            End Get
            Set(ByVal value As Object)
                Me.Value = CDate(value)
            End Set
        End Property

        ''' <summary>The date shown.</summary>
        Public Property DateTime() As Date
            Get
                Return Value
            End Get
            Set(ByVal value As Date)
                Me.Value = value
            End Set
        End Property
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public ReadOnly Property Properties As New RepositoryItem(Me)
        Public Property StyleController As StyleController
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Property ButtonStyle As BorderStyles
        Public Property StyleController As StyleController
    End Class

    Public Class PictureEdit
        Inherits PictureBox

        Public ReadOnly Property Properties As New RepositoryItem(Me)

        Public Property EditValue() As Object
            Get
                Return Image
            End Get
            Set(ByVal value As Object)
                Image = TryCast(value, Image)
            End Set
        End Property
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar

        Public ReadOnly Property Properties As New RepositoryItem(Me)
        Public Property StyleController As StyleController
    End Class

    ''' <summary>A list whose rows each hold a value and the index of an image in ImageList.</summary>
    Public Class ImageListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject(Me)
        Public Shadows ReadOnly Property Items As New ImageListBoxItemCollection(Me)
        Public Property ImageList As ImageList
        Public Property StyleController As StyleController

        Public ReadOnly Property ItemCount() As Integer
            Get
                Return MyBase.Items.Count
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ImageListBoxItemCollection
        Private ReadOnly list As ListBox

        Public Sub New(ByVal list As ListBox)
            Me.list = list
        End Sub

        Public Sub Add(ByVal value As Object, ByVal imageIndex As Integer)
            list.Items.Add(New ImageListBoxItem With {.Value = value, .ImageIndex = imageIndex})
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As ImageListBoxItem
            Get
                Return list.Items(index)
            End Get
        End Property
    End Class

    Public Class ImageListBoxItem
        Public Property Value As Object
        Public Property ImageIndex As Integer

        Public Overrides Function ToString() As String
            Return Convert.ToString(Value)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        NoBorder
        Office2003
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Class EditorButton
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class

End Namespace
