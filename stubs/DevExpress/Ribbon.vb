' Stands in for DevExpress.XtraBars.Ribbon, which no registry here serves: a form with a ribbon of
' page tabs over the selected page's item buttons, and a status bar of item captions.
Imports DevExpress.XtraBars

Namespace DevExpress.XtraBars.Ribbon
    ''' <summary>
    ''' AllowMinimizeRibbon, ApplicationButtonText and ApplicationIcon are only held in this stub,
    ''' while DevExpress draws the application button and lets the user minimise the ribbon.
    ''' </summary>
    Public Class RibbonForm
        Inherits Form
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class RibbonPage
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
    End Class

    Public Class RibbonPageGroup
        Public Property Name As String
        Public ReadOnly Property ItemLinks As New List(Of BarItem)
    End Class

    ''' <summary>
    ''' A tab per page; under the selected page, a button per item link of its groups. Clicking a tab
    ''' selects its page and raises Click; clicking an enabled item raises Click, then its ItemClick.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Private _selectedPage As RibbonPage
        Private ReadOnly tabs As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 28}
        Private ReadOnly body As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown}
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Property MaxItemId As Integer
        Public Property AllowMinimizeRibbon As Boolean
        Public Property ApplicationButtonText As String
        Public Property ApplicationIcon As Bitmap
        Public Property StatusBar As RibbonStatusBar

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(body)
            Controls.Add(tabs)
        End Sub

        Public Property SelectedPage As RibbonPage
            Get
                Return _selectedPage
            End Get
            Set(ByVal value As RibbonPage)
                _selectedPage = value
                ShowPage()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Tabs are built from Pages only here. In this stub a page added after EndInit gets no
        ''' tab, unlike DevExpress, whose ribbon shows pages as they are added.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            tabs.Controls.Clear()
            For Each page In Pages
                Dim p = page
                Dim tab As New Button With {.Name = p.Name, .Text = p.Text, .AutoSize = True}
                AddHandler tab.Click, Sub()
                                          SelectedPage = p
                                          OnClick(EventArgs.Empty)
                                      End Sub
                tabs.Controls.Add(tab)
            Next
            ShowPage()
        End Sub

        Private Sub ShowPage()
            For Each tab As Control In tabs.Controls
                tab.BackColor = If(_selectedPage IsNot Nothing AndAlso tab.Name = _selectedPage.Name, Color.White, SystemColors.Control)
            Next
            For Each old As Control In body.Controls
                DirectCast(old.Tag, BarItem).RemoveView(old)
            Next
            body.Controls.Clear()
            If _selectedPage Is Nothing Then Return
            For Each group In _selectedPage.Groups
                For Each link In group.ItemLinks
                    Dim item = link
                    Dim button As New Button With {.Image = item.Glyph, .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText, .Size = New Size(96, 24)}
                    AddHandler button.Click, Sub()
                                                 OnClick(EventArgs.Empty)
                                                 item.OnItemClick()
                                             End Sub
                    body.Controls.Add(item.AddView(button))
                Next
            Next
        End Sub
    End Class

    ''' <summary>Shows the Caption of each item link, those aligned Right on the right.</summary>
    Public Class RibbonStatusBar
        Inherits Control
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New List(Of BarItem)

        Public Sub New()
            Dock = DockStyle.Bottom
        End Sub

        Protected Overrides Sub OnCreateControl()
            ' Labels are made once, when the bar is created. Links added later are not shown in
            ' this stub, unlike the DevExpress status bar.
            For Each item In ItemLinks
                Controls.Add(item.AddView(New Label With {.AutoSize = True, .Dock = If(item.Alignment = BarItemLinkAlignment.Right, DockStyle.Right, DockStyle.Left)}))
            Next
            MyBase.OnCreateControl()
        End Sub
    End Class
End Namespace
