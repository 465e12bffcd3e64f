' Holds the controls of a settings form built on the DotNetBar Office2007Form: tab panels, group
' panels, labels, buttons, switches, check boxes and text boxes. Each one is a WithEvents field,
' so methods of this class can subscribe to its events with Handles clauses. Assigning a new
' control to such a field detaches those handlers from the old control and attaches them to the
' new one. A field is Nothing until it is assigned.
Namespace SettingsUi
Partial Friend Class Form1
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' SuperTabControlPanel is the content area of one tab in a DotNetBar SuperTabControl.
    ''' WithEvents lets handlers react to these panels' own events.
    ''' </summary>
    Private WithEvents _primaryTabPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents _secondaryTabPanel As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents _tabPanel18 As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents _headerLabel7 As DevComponents.DotNetBar.LabelX
    Private WithEvents _generalGroup2 As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' These twelve ButtonX fields follow one numbering. Handlers bind to each field by name, so
    ''' renaming a field breaks its Handles clauses.
    ''' </summary>
    Private WithEvents _actionButton29 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton30 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton31 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton32 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton33 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton34 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton35 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton36 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton37 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton38 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton39 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton40 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' SwitchButton is a two-state toggle, and code reads its state through the Value property.
    ''' </summary>
    Private WithEvents _generalSwitch As DevComponents.DotNetBar.Controls.SwitchButton
    Private WithEvents _advancedGroup As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents _advancedTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    ''' <summary>
    ''' The fourteen CheckBoxX fields each expose a Checked state and raise their own change events.
    ''' Each needs its own handler, or a shared handler with one Handles entry per field.
    ''' </summary>
    Private WithEvents _advancedCheckOne As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckTwo As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckThree As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckFour As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckFive As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckSix As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckSeven As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckEight As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckNine As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckTen As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckEleven As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckTwelve As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckThirteen As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedCheckFourteen As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents _advancedSwitch As DevComponents.DotNetBar.Controls.SwitchButton
    Private WithEvents _groupBox27 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents _optionsTextBox As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents _footerGroup As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' These four ButtonX fields bind to handlers by field name, just like the earlier button
    ''' series.
    ''' </summary>
    Private WithEvents _actionButton41 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton42 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton43 As DevComponents.DotNetBar.ButtonX
    Private WithEvents _actionButton44 As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
