Namespace SettingsUi
Partial Friend Class Form1
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Each field below is declared WithEvents with no initializer, so it holds Nothing until
    ''' assigned, and any Handles clause on it binds to whatever control the field currently holds;
    ''' reassigning the field moves those handlers to the new control.
    ''' </summary>
    Private WithEvents OkButton As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' Inside this class the name resolves to this field, not the inherited Form.CancelButton
    ''' property, so setting the form's cancel button needs MyBase.CancelButton.
    ''' </summary>
    Private WithEvents CancelButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents GeneralGroup As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents AutoSaveCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents ShowTitlesCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents ShowHeadersCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents ShowFootersCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents PrintPreviewCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents CompactViewCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents ExpandTreeCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents ConfirmDeleteCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents SpellCheckCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents WordWrapCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents GeneralPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents EnableCacheCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents EnableLoggingCheck As DevComponents.DotNetBar.Controls.CheckBoxX
    ''' <summary>
    ''' A SwitchButton exposes its on/off state through Value rather than the Checked property of
    ''' the CheckBoxX fields, so code that reads those checkboxes cannot read this one unchanged.
    ''' </summary>
    Private WithEvents ThemeSwitch As DevComponents.DotNetBar.Controls.SwitchButton
    Private WithEvents CacheGroup As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents LoggingGroup As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents ImportButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents ExportButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents ResetButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents BrowseButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents AddButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents RemoveButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents MoveUpButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents MoveDownButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents EditButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents CopyButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents PasteButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents PreviewButton As DevComponents.DotNetBar.ButtonX
    Private WithEvents GeneralTab As DevComponents.DotNetBar.SuperTabItem
    Private WithEvents FontGroup As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' The three font ComboBoxEx fields match the LabelX fields below only by name; nothing in
    ''' these declarations ties a label to its box.
    ''' </summary>
    Private WithEvents FontFamilyBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents FontSizeBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents FontStyleBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents FontFamilyLabel As DevComponents.DotNetBar.LabelX
    Private WithEvents FontSizeLabel As DevComponents.DotNetBar.LabelX
    Private WithEvents FontStyleLabel As DevComponents.DotNetBar.LabelX
    Private WithEvents AdvancedPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents LanguageBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents LanguageGroup As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' As with CancelButton, this name hides the inherited Boolean Form.HelpButton property inside
    ''' the class, so MyBase.HelpButton is needed to reach that setting.
    ''' </summary>
    Private WithEvents HelpButton As DevComponents.DotNetBar.ButtonX

End Class
End Namespace
