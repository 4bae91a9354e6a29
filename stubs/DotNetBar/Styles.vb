' Stand-in for DevComponents.DotNetBar: style objects. They only hold the values the designers set.
Public Class ElementStyle
    Public Property [Class] As String
    Public Property CornerType As eCornerType
    Public Property BackColor As Color
    Public Property BackColor2 As Color
    Public Property BackColorGradientAngle As Integer
    Public Property BorderColor As Color
    Public Property BorderBottom As eStyleBorderType
    Public Property BorderLeft As eStyleBorderType
    Public Property BorderRight As eStyleBorderType
    Public Property BorderTop As eStyleBorderType
    Public Property BorderBottomWidth As Integer
    Public Property BorderLeftWidth As Integer
    Public Property BorderRightWidth As Integer
    Public Property BorderTopWidth As Integer
    Public Property TextAlignment As eStyleTextAlignment
    Public Property TextLineAlignment As eStyleTextAlignment
    Public Property TextColor As Color
End Class

Public Class RibbonSystemText
    Public Property MaximizeRibbonText As String
    Public Property MinimizeRibbonText As String
    Public Property QatAddItemText As String
    Public Property QatCustomizeMenuLabel As String
    Public Property QatCustomizeText As String
    Public Property QatDialogAddButton As String
    Public Property QatDialogCancelButton As String
    Public Property QatDialogCaption As String
    Public Property QatDialogCategoriesLabel As String
    Public Property QatDialogOkButton As String
    Public Property QatDialogPlacementCheckbox As String
    Public Property QatDialogRemoveButton As String
    Public Property QatPlaceAboveRibbonText As String
    Public Property QatPlaceBelowRibbonText As String
    Public Property QatRemoveItemText As String
End Class

Public Class StyleManager
    Inherits Component

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    ''' <summary>
    ''' Setting the style only stores it and no open form changes its look, whereas DotNetBar's
    ''' StyleManager restyles the application's controls with it.
    ''' </summary>
    Public Property ManagerStyle As eStyle
    Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
End Class

Namespace Metro.ColorTables
    Public Structure MetroColorGeneratorParameters
        Public Sub New(ByVal canvasColor As Color, ByVal baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub

        Public Property CanvasColor As Color
        Public Property BaseColor As Color
    End Structure
End Namespace
