' Declares private fields for the DotNetBar controls of an Office2007Form: a rich text box,
' buttons, switch buttons, labels, a text box, group panels, and two SuperTabControls with tab
' panels and tab items. Every field is declared WithEvents, so any Handles clause bound to one
' follows whatever instance is currently assigned to it.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Namespace SettingsUi
Partial Friend Class Form1
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches Handles-bound handlers from the old
    ''' instance and attaches them to the new one; while the field is Nothing, no handler fires.
    ''' </summary>
    Private WithEvents NotesBox As RichTextBoxEx
    Private WithEvents SaveButton As ButtonX
    Private WithEvents AutoSaveSwitch As SwitchButton
    Private WithEvents MainTabControl As SuperTabControl
    Private WithEvents TitleLabel As LabelX
    Private WithEvents DescriptionLabel As LabelX
    Private WithEvents PreviewSwitch As SwitchButton
    Private WithEvents PreviewGroup As GroupPanel
    Private WithEvents CutButton As ButtonX
    Private WithEvents UndoButton As ButtonX
    Private WithEvents RedoButton As ButtonX
    Private WithEvents BoldButton As ButtonX
    Private WithEvents ItalicButton As ButtonX
    Private WithEvents UnderlineButton As ButtonX
    Private WithEvents BulletButton As ButtonX
    Private WithEvents AlignLeftButton As ButtonX
    Private WithEvents AlignCenterButton As ButtonX
    Private WithEvents AlignRightButton As ButtonX
    Private WithEvents FormatGroup As GroupPanel
    Private WithEvents FontNameBox As TextBoxX
    Private WithEvents SizeGroup As GroupPanel
    ''' <summary>
    ''' A SuperTabItem field holds a tab header, and a SuperTabControlPanel field holds the content
    ''' area a tab shows.
    ''' </summary>
    Private WithEvents AdvancedTab As SuperTabItem
    Private WithEvents AppearancePanel As SuperTabControlPanel
    Private WithEvents AppearanceTab As SuperTabItem
    Private WithEvents PrintPanel As SuperTabControlPanel
    Private WithEvents ExportPanel As SuperTabControlPanel
    Private WithEvents NetworkPanel As SuperTabControlPanel
    Private WithEvents SecurityPanel As SuperTabControlPanel
    Private WithEvents SecondaryTabControl As SuperTabControl
    Private WithEvents HelpPanel As SuperTabControlPanel
    Private WithEvents HelpTab As SuperTabItem
    Private WithEvents AboutPanel As SuperTabControlPanel
    Private WithEvents AboutTab As SuperTabItem
    Private WithEvents UpdatePanel As SuperTabControlPanel
    Private WithEvents UpdateTab As SuperTabItem

End Class
End Namespace
