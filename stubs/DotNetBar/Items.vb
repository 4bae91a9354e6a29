' Stand-in for DevComponents.DotNetBar: ribbon items, each shown by a plain Windows Forms control.
Public Class BaseItem
    Inherits Component

    Private mText As String
    Private mImage As Image
    Protected View As Control
    Friend Tooltip As SuperTooltipInfo
    Friend TooltipHost As ToolTip

    Public Event Click As EventHandler

    Public Property Name As String
    Public Property ItemAlignment As eItemAlignment
    Public Property ImagePosition As eImagePosition
    Public ReadOnly Property SubItems As New List(Of BaseItem)

    Public Property Text() As String
        Get
            Return mText
        End Get
        Set(ByVal value As String)
            mText = value
            UpdateView()
        End Set
    End Property

    Public Property Image() As Image
        Get
            Return mImage
        End Get
        Set(ByVal value As Image)
            mImage = value
            UpdateView()
        End Set
    End Property

    ' An item with no text of its own shows its tooltip's header instead.
    Friend ReadOnly Property DisplayText() As String
        Get
            If String.IsNullOrEmpty(mText) AndAlso Tooltip IsNot Nothing Then Return Tooltip.HeaderText
            Return mText
        End Get
    End Property

    Friend Function GetView() As Control
        If View Is Nothing Then
            View = CreateView()
            UpdateView()
            If TooltipHost IsNot Nothing Then TooltipHost.SetToolTip(View, Tooltip.BodyText)
        End If
        Return View
    End Function

    Protected Overridable Function CreateView() As Control
        Dim b As New Button With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Margin = New Padding(1)}
        AddHandler b.Click, Sub() OnClick(EventArgs.Empty)
        Return b
    End Function

    Protected Overridable Sub UpdateView()
        If View Is Nothing Then Return
        With CType(View, ButtonBase)
            .Text = DisplayText
            .Image = mImage
            .TextImageRelation = If(ImagePosition = eImagePosition.Top, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
        End With
    End Sub

    Protected Friend Sub OnClick(ByVal e As EventArgs)
        RaiseEvent Click(Me, e)
    End Sub
End Class

Public Class ButtonItem
    Inherits BaseItem

    ''' <summary>
    ''' These settings are only stored, and the shown button looks the same whatever they hold,
    ''' whereas DotNetBar draws the button by its style and color table.
    ''' </summary>
    Public Property ButtonStyle As eButtonStyle
    Public Property ColorTable As eButtonColor
    Public Property Icon As Icon
    Public Property ImageFixedSize As Size
    Public Property ImageListSizeSelection As eButtonImageListSelection
    Public Property ImagePaddingHorizontal As Integer
    Public Property ImagePaddingVertical As Integer
    Public Property RibbonWordWrap As Boolean
    Public Property ShowSubItems As Boolean
    Public Property SubItemsExpandWidth As Integer
End Class

Public Class LabelItem
    Inherits BaseItem

    Protected Overrides Function CreateView() As Control
        Return New Label With {.AutoSize = True, .ImageAlign = ContentAlignment.TopCenter, .TextAlign = ContentAlignment.BottomCenter}
    End Function

    ' Follows later changes of text and image, as the connection status makes at run time.
    Protected Overrides Sub UpdateView()
        If View Is Nothing Then Return
        View.Text = Text
        CType(View, Label).Image = Image
        View.Padding = New Padding(0, If(Image Is Nothing, 0, Image.Height), 0, 0)
    End Sub
End Class

Public Class ItemContainer
    Inherits BaseItem

    ''' <summary>
    ''' A container shows its sub items only inside the start button's menu. Placed in a bar, it
    ''' becomes a plain button from BaseItem and these layout settings are ignored, whereas
    ''' DotNetBar lays out the items by them.
    ''' </summary>
    Public ReadOnly Property BackgroundStyle As New ElementStyle
    Public Property HorizontalItemAlignment As eHorizontalItemsAlignment
    Public Property ItemSpacing As Integer
    Public Property LayoutOrientation As eOrientation
    Public Property MinimumSize As Size
End Class

Public Class GalleryContainer
    Inherits ItemContainer

    Public Property EnableGalleryPopup As Boolean
    Public Property MultiLine As Boolean
    Public Property PopupUsesStandardScrollbars As Boolean
End Class

' The application button: a click opens a menu of the buttons inside its containers.
Public Class Office2007StartButton
    Inherits ButtonItem

    Public Property AutoExpandOnClick As Boolean
    Public Property CanCustomize As Boolean
    Public Property HotTrackingStyle As eHotTrackingStyle

    Protected Overrides Function CreateView() As Control
        Dim b As Control = MyBase.CreateView()
        b.ContextMenuStrip = New ContextMenuStrip
        AddMenuItems(b.ContextMenuStrip, SubItems)
        AddHandler b.Click, Sub() If AutoExpandOnClick Then b.ContextMenuStrip.Show(b, 0, b.Height)
        Return b
    End Function

    Private Shared Sub AddMenuItems(ByVal menu As ContextMenuStrip, ByVal items As List(Of BaseItem))
        For Each item As BaseItem In items
            If TypeOf item Is ItemContainer Then
                If menu.Items.Count > 0 AndAlso Not TypeOf menu.Items(menu.Items.Count - 1) Is ToolStripSeparator Then menu.Items.Add(New ToolStripSeparator)
                AddMenuItems(menu, item.SubItems)
            Else
                Dim entry As New ToolStripMenuItem(item.DisplayText, item.Image)
                AddHandler entry.Click, Sub() item.OnClick(EventArgs.Empty)
                menu.Items.Add(entry)
            End If
        Next
    End Sub
End Class

' A ribbon tab: checking it shows its panel, and the other tabs of the ribbon are unchecked.
Public Class RibbonTabItem
    Inherits BaseItem

    Private mChecked As Boolean
    Private mPanel As RibbonPanel

    Public Property Checked() As Boolean
        Get
            Return mChecked
        End Get
        Set(ByVal value As Boolean)
            ' Setting this in code unchecks the other tabs only through the radio buttons of views
            ' already created. Before those exist, several tabs can be checked at once, while
            ' DotNetBar's ribbon keeps just one.
            mChecked = value
            If mPanel IsNot Nothing Then mPanel.Visible = value
            If View IsNot Nothing Then CType(View, RadioButton).Checked = value
        End Set
    End Property

    Public Property Panel() As RibbonPanel
        Get
            Return mPanel
        End Get
        Set(ByVal value As RibbonPanel)
            mPanel = value
            mPanel.Visible = mChecked
        End Set
    End Property

    Protected Overrides Function CreateView() As Control
        Dim tab As New RadioButton With {.Appearance = Appearance.Button, .AutoSize = True, .Checked = mChecked}
        AddHandler tab.CheckedChanged, Sub() Checked = tab.Checked
        Return tab
    End Function
End Class

Public Class RibbonTabItemGroup
    Inherits BaseItem

    Public Property Color As eRibbonTabGroupColor
    Public Property GroupTitle As String
    Public ReadOnly Property Style As New ElementStyle
End Class
