' Stands in for DevExpress.XtraEditors and DevExpress.Utils, which no registry here serves: plain
' Windows Forms controls that take the editors' properties and show them.
Namespace DevExpress.Utils
    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptions

        ''' <summary>
        ''' Only a colour or font whose Use flag is set is applied. In DevExpress, setting
        ''' BackColor, ForeColor or Font on an appearance turns its Use flag on by itself. Here the
        ''' flag stays off unless it is set.
        ''' </summary>
        Friend Sub ApplyTo(ByVal control As Control)
            If Options.UseBackColor Then control.BackColor = BackColor
            If Options.UseForeColor Then control.ForeColor = ForeColor
            If Options.UseFont Then control.Font = Font
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public Property AutoHeight As Boolean
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    ''' <summary>A panel that draws ContentImage as its background.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        ''' <summary>
        ''' This stub holds BorderStyle but never draws a border for any value, while DevExpress
        ''' draws one unless the value is NoBorder.
        ''' </summary>
        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        Public Property ContentImage As Image
            Get
                Return BackgroundImage
            End Get
            Set(ByVal value As Image)
                BackgroundImage = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub
    End Class

    ''' <summary>A label that sizes itself to its text, see-through unless its appearance gives a back colour.</summary>
    Public Class LabelControl
        Inherits Label
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property LineColor As Color

        Public Sub New()
            AutoSize = True
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    ''' <summary>Shows the image in EditValue.</summary>
    Public Class PictureEdit
        Inherits PictureBox
        Public ReadOnly Property Properties As New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
        Public Property MenuManager As Object

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(ByVal value As Object)
                Image = TryCast(value, Image)
            End Set
        End Property
    End Class
End Namespace
