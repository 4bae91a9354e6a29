' Stand-in for DevComponents.DotNetBar: the ribbon form, control, panels and bars on Windows Forms.
Public Class Office2007RibbonForm
    Inherits Form

    Public Property EnableGlass As Boolean
End Class

' Shows its items (application button, tabs) and quick-access items in a strip above the
' checked tab's panel.
Public Class RibbonControl
    Inherits Control

    Private ReadOnly header As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 30, .WrapContents = False}

    Public Sub New()
        Controls.Add(header)
    End Sub

    Public ReadOnly Property Items As New List(Of BaseItem)
    Public ReadOnly Property QuickToolbarItems As New List(Of BaseItem)
    Public ReadOnly Property TabGroups As New List(Of RibbonTabItemGroup)
    Public ReadOnly Property BackgroundStyle As New ElementStyle
    Public ReadOnly Property SystemText As New RibbonSystemText
    Public Property CaptionVisible As Boolean
    Public Property EnableQatPlacement As Boolean
    Public Property KeyTipsFont As Font
    Public Property MdiSystemItemVisible As Boolean
    Public Property Style As eDotNetBarStyle
    Public Property TabGroupHeight As Integer
    Public Property TabGroupsVisible As Boolean

    Protected Overrides Sub OnCreateControl()
        For Each item As BaseItem In Items.Concat(QuickToolbarItems)
            header.Controls.Add(item.GetView())
        Next
        ' Docked first, so the panels fill what is left below it.
        header.SendToBack()
        ' Sized to its contents, the ribbon holds the strip and a panel of one row of bars.
        If AutoSize Then Height = Math.Max(Height, header.Height + 60 + Padding.Vertical)
        MyBase.OnCreateControl()
    End Sub
End Class

Public Class RibbonPanel
    Inherits Panel

    Public Property ColorSchemeStyle As eDotNetBarStyle
    Public Property StretchLastRibbonBar As Boolean
    Public ReadOnly Property Style As New ElementStyle
    Public ReadOnly Property StyleMouseDown As New ElementStyle
    Public ReadOnly Property StyleMouseOver As New ElementStyle
End Class

' A group of items with its Text as caption below them.
Public Class RibbonBar
    Inherits Control

    Private ReadOnly itemPanel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}
    Private ReadOnly caption As New Label With {.Dock = DockStyle.Bottom, .Height = 15, .TextAlign = ContentAlignment.MiddleCenter}

    Public Sub New()
        Controls.Add(itemPanel)
        Controls.Add(caption)
        ' The bar widens to show all of its items and its caption.
        AddHandler itemPanel.Layout, Sub() Width = Math.Max(Width, Math.Max(itemPanel.PreferredSize.Width, caption.PreferredWidth))
    End Sub

    Public ReadOnly Property Items As New List(Of BaseItem)
    Public ReadOnly Property BackgroundStyle As New ElementStyle
    Public ReadOnly Property BackgroundMouseOverStyle As New ElementStyle
    Public ReadOnly Property TitleStyle As New ElementStyle
    Public ReadOnly Property TitleStyleMouseOver As New ElementStyle
    Public Property AutoOverflowEnabled As Boolean
    Public Property AutoSizeItems As Boolean
    Public Property ContainerControlProcessDialogKey As Boolean
    Public Property ResizeItemsToFit As Boolean
    Public Property Style As eDotNetBarStyle

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        caption.Text = Text
        MyBase.OnTextChanged(e)
    End Sub

    Protected Overrides Sub OnCreateControl()
        For Each item As BaseItem In Items
            itemPanel.Controls.Add(item.GetView())
        Next
        MyBase.OnCreateControl()
    End Sub
End Class

Public Class SuperTooltipInfo
    Public Sub New(ByVal headerText As String, ByVal footerText As String, ByVal bodyText As String, ByVal bodyImage As Image, ByVal footerImage As Image, ByVal color As eTooltipColor)
        Me.HeaderText = headerText
        Me.BodyText = bodyText
    End Sub

    Public ReadOnly Property HeaderText As String
    Public ReadOnly Property BodyText As String
End Class

' Shows each control's or item's tooltip body when the pointer rests on it.
Public Class SuperTooltip
    Inherits Component

    Private ReadOnly tip As New ToolTip

    Public Property DefaultFont As Font
    Public Property MinimumTooltipSize As Size

    Public Sub SetSuperTooltip(ByVal target As Object, ByVal info As SuperTooltipInfo)
        If TypeOf target Is BaseItem Then
            CType(target, BaseItem).Tooltip = info
            CType(target, BaseItem).TooltipHost = tip
        Else
            tip.SetToolTip(CType(target, Control), info.BodyText)
        End If
    End Sub
End Class
