' Stands in for DevExpress.XtraBars (bar items), which no registry here serves: items hold what the
' program sets on them and show it on the ribbon buttons and status bar labels made for them.
Namespace DevExpress.XtraBars
    Public Enum BarItemLinkAlignment
        [Default]
        Right
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class BarItem
        Inherits Component
        Private _caption As String = ""
        Private _enabled As Boolean = True
        ''' <summary>The controls that show this item on screen.</summary>
        Friend ReadOnly Views As New List(Of Control)
        Public Property Id As Integer
        Public Property Name As String
        Public Property Glyph As Image
        Public Property Alignment As BarItemLinkAlignment
        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                UpdateViews()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                UpdateViews()
            End Set
        End Property

        Friend Function AddView(ByVal view As Control) As Control
            view.Name = Name
            view.Tag = Me
            SyncLock Views
                Views.Add(view)
            End SyncLock
            Show(view)
            Return view
        End Function

        Friend Sub RemoveView(ByVal view As Control)
            SyncLock Views
                Views.Remove(view)
            End SyncLock
        End Sub

        ''' <summary>Worker threads set Caption and Enabled too, so a view is changed on the thread that made it.</summary>
        Private Sub UpdateViews()
            SyncLock Views
                For Each view In Views
                    Dim v = view
                    If v.IsHandleCreated AndAlso v.InvokeRequired Then v.BeginInvoke(New Action(Sub() Show(v))) Else Show(v)
                Next
            End SyncLock
        End Sub

        Private Sub Show(ByVal view As Control)
            view.Text = _caption
            view.Enabled = _enabled
        End Sub

        Friend Sub OnItemClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarEditItem
        Inherits BarItem
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Width As Integer
    End Class
End Namespace
