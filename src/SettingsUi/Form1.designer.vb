Namespace SettingsUi
Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents ThemeManager As DevComponents.DotNetBar.StyleManager

    Friend WithEvents Choice0 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice1 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice2 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice3 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice4 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice5 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice6 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice7 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice8 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice9 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice10 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice11 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice12 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice13 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice14 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice15 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice16 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice17 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice18 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice19 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice20 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice21 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice22 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice23 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice24 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice25 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice26 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice27 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice28 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice29 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice30 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice31 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice32 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice33 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice34 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice35 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice36 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice37 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice38 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice39 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice40 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice41 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice42 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice43 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice44 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice45 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice46 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice47 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice48 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice49 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice50 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice51 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice52 As DevComponents.Editors.ComboItem
    Friend WithEvents Choice53 As DevComponents.Editors.ComboItem
End Class
End Namespace
