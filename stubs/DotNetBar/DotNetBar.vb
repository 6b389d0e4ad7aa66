' Stand-in for DevComponents DotNetBar, the commercial control library the forms were designed with:
' only the types and members this program uses, each control built on the Windows Forms control it stands for.
Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyle
        Metro
    End Enum

    Public Enum eSymbolSet
        Material
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        StyleManagerControlled
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    ' Look-and-feel values set by the designer: kept, not drawn.
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
    End Class

    Public Class StyleManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

    ' An item of a MetroStatusBar: a status strip label.
    Public Class BaseItem
        Inherits ToolStripStatusLabel
    End Class

    Public Class LabelItem
        Inherits BaseItem

        Public Property Symbol As String
        Public Property SymbolSet As eSymbolSet
    End Class

    Public Class LabelX
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public NotInheritable Class MessageBoxEx
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon, defaultButton)
        End Function
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkText As String
    End Class

    ' Its Text names the control, as the designer sets it; what it shows is its Rtf.
    Public Class RichTextBoxEx
        Inherits RichTextBox

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Shadows Property Text As String
    End Class

    ' A panel that shows its Text in a title strip above its controls.
    Public Class GroupPanel
        Inherits Panel

        Private Const TitleHeight As Integer = 18

        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle

        ' The designer places the controls in the area below the title.
        Protected Overrides Sub OnCreateControl()
            For Each child As Control In Controls
                child.Top += TitleHeight
            Next
            MyBase.OnCreateControl()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(0, 0, Width, TitleHeight), ForeColor)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro

    Public Class MetroAppForm
        Inherits Form

        Public Property Sizable As Boolean
            Get
                Return FormBorderStyle = FormBorderStyle.Sizable
            End Get
            Set(value As Boolean)
                FormBorderStyle = If(value, FormBorderStyle.Sizable, FormBorderStyle.FixedSingle)
            End Set
        End Property
    End Class

    ' The caption strip at the top of a form: it shows the form's title.
    Public Class MetroShell
        Inherits Control

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CaptionVisible As Boolean
        Public Property HelpButtonText As String
        Public Property HelpButtonVisible As Boolean
        Public Property KeyTipsFont As Font
        Public Property SettingsButtonVisible As Boolean
        Public ReadOnly Property SystemText As New ShellSystemText
        Public Property TabStripFont As Font

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If CaptionVisible AndAlso FindForm() IsNot Nothing Then
                TextRenderer.DrawText(e.Graphics, FindForm().Text, TabStripFont, New Point(4, 4), ForeColor)
            End If
        End Sub
    End Class

    ' The shell's own texts: kept, as the stand-in has no ribbon to show them on.
    Public Class ShellSystemText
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

    ' A status strip of the size the designer gives it, that shows the text of each of its LabelItems.
    Public Class MetroStatusBar
        Inherits StatusStrip

        Public Sub New()
            AutoSize = False
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        ' Stored only: the stand-in checks no key.
        Public Property LicenseKey As String

        Public Property ResizeHandleVisible As Boolean
            Get
                Return SizingGrip
            End Get
            Set(value As Boolean)
                SizingGrip = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    Public Structure MetroColorGeneratorParameters
        Public ReadOnly CanvasColor, BaseColor As Color

        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Structure

End Namespace
