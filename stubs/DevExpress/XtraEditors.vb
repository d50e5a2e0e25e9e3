' Stand-in for the DevExpress WinForms library, written for this project; not DevExpress's code.
' DevExpress.XtraEditors: the form, button, label, split container and button edit, built on the
' System.Windows.Forms controls, with their Controls and Repository helper namespaces.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A Form whose Appearance.Font is used when Appearance.Options.UseFont is set.</summary>
    Public Class XtraForm
        Inherits Form

        Public Sub New()
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()

        Private Sub ApplyAppearance(sender As Object, e As EventArgs)
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Font = Appearance.Font
        End Sub
    End Class

    ''' <summary>A Button that shows its Image before its text and uses Appearance.Font when asked to.</summary>
    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()

        Private Sub ApplyAppearance(sender As Object, e As EventArgs)
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Font = Appearance.Font
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label
    End Class

    ''' <summary>Two panels side by side; SplitterPosition is the width of Panel1, which keeps it on resize.</summary>
    Public Class SplitContainerControl
        Inherits SplitContainer

        Public Sub New()
            FixedPanel = FixedPanel.Panel1
        End Sub

        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                SplitterDistance = value
            End Set
        End Property

        ''' <summary>Form auto-scaling scales Panel1's width (or height) along with the control's size.</summary>
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            Dim position = SplitterDistance
            MyBase.ScaleControl(factor, specified)
            If Orientation = Orientation.Vertical AndAlso (specified And BoundsSpecified.Width) <> 0 Then
                SplitterDistance = CInt(Math.Round(position * factor.Width))
            ElseIf Orientation = Orientation.Horizontal AndAlso (specified And BoundsSpecified.Height) <> 0 Then
                SplitterDistance = CInt(Math.Round(position * factor.Height))
            End If
        End Sub
    End Class

    ''' <summary>A text box whose EditValue is its text.</summary>
    Public Class ButtonEdit
        Inherits TextBox

        Public ReadOnly Property Properties As New RepositoryItemButtonEdit()
        Public Property MenuManager As Object

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
    End Enum

    Public Class EditorButton
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings of an editor, shared by the items and controls that use it.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Makes a BarEditItem show its EditValue (0 to 100) as a progress bar.</summary>
    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItem

        Public ReadOnly Property Buttons As New NotifyingCollection(Of EditorButton)()
    End Class

End Namespace
