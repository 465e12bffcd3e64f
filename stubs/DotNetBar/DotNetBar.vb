' Stands in for the DevComponents DotNetBar suite: each control is the nearest Windows Forms class,
' with only the members that the program calls.
Namespace DevComponents.DotNetBar
    Public Class Office2007Form
        Inherits Form
        Public Property EnableGlass As Boolean
    End Class

    Public Enum eStyle
        Metro
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
    End Enum

    Public Class StyleManager
        Inherits System.ComponentModel.Component
        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        Public Property ManagerColorTint As Color
        ''' <summary>
        ''' Here the style is only stored, while DotNetBar's StyleManager restyles the controls it
        ''' manages when the style changes.
        ''' </summary>
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class LabelX
        Inherits Label
    End Class

    Public Class SuperTabControl
        Inherits TabControl
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
    End Class

    Public Class SuperTabItem
        Inherits TabPage
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class GroupPanel
        Inherits Panel
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
    End Class

    Public Class SwitchButton
        Inherits CheckBox
    End Class

    Public Class TextBoxX
        Inherits TextBox
    End Class

    Public Class RichTextBoxEx
        Inherits RichTextBox
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        ''' <summary>
        ''' Both colors are ignored in this stub, whereas DotNetBar builds its Metro color table
        ''' from the canvas and base colors.
        ''' </summary>
        Public Sub New(canvasColor As Color, baseColor As Color)
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.ScrollBar
    Public Class HScrollBarAdv
        Inherits HScrollBar
    End Class
End Namespace

Namespace DevComponents.Editors
    Public Class ComboItem
        Inherits System.ComponentModel.Component
    End Class
End Namespace
