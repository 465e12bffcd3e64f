' Declares the form's combo-box items, caption labels, timers and one horizontal scroll bar as
' Friend fields, each marked WithEvents so that methods with a Handles clause can receive their
' events.
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.ScrollBar

Namespace SettingsUi
Partial Class Form1
	Inherits DevComponents.DotNetBar.Office2007Form
#Region "Windows Form Designer generated code"

	''' <summary>
	''' ComboItem resolves through the DevComponents.Editors import, and each item gets its own
	''' field so that it can be referenced and its events handled on its own.
	''' </summary>
	Friend WithEvents ChoiceItem106 As ComboItem
	Friend WithEvents ChoiceItem107 As ComboItem
	Friend WithEvents ChoiceItem108 As ComboItem
	Friend WithEvents ChoiceItem109 As ComboItem
	Friend WithEvents ChoiceItem110 As ComboItem
	Friend WithEvents ChoiceItem111 As ComboItem
	Friend WithEvents ChoiceItem112 As ComboItem
	Friend WithEvents CaptionLabel71 As Label
	Friend WithEvents CaptionLabel72 As Label
	Friend WithEvents CaptionLabel73 As Label
	Friend WithEvents CaptionLabel74 As Label
	Friend WithEvents CaptionLabel75 As Label
	''' <summary>
	''' Like every field here, this timer stays Nothing until it is assigned, and assigning a new
	''' instance to a WithEvents field is what hooks up any Handles methods for it.
	''' </summary>
	Friend WithEvents RefreshTimer33 As Timer
	Friend WithEvents ChoiceItem113 As ComboItem
	Friend WithEvents CaptionLabel76 As Label
	Friend WithEvents CaptionLabel77 As Label
	Friend WithEvents PollTimer34 As Timer
	Friend WithEvents PollTimer35 As Timer
	Friend WithEvents ChoiceItem114 As ComboItem
	Friend WithEvents ChoiceItem115 As ComboItem
	Friend WithEvents ChoiceItem116 As ComboItem
	Friend WithEvents ChoiceItem117 As ComboItem
	Friend WithEvents ChoiceItem118 As ComboItem
	Friend WithEvents CaptionLabel78 As Label
	Friend WithEvents CaptionLabel79 As Label
	''' <summary>
	''' HScrollBarAdv resolves through the DevComponents.DotNetBar.ScrollBar import.
	''' </summary>
	Friend WithEvents ZoomScrollBar As HScrollBarAdv
	Friend WithEvents PollTimer36 As Timer
	Friend WithEvents CaptionLabel80 As Label
	Friend WithEvents CaptionLabel81 As Label
	Friend WithEvents CaptionLabel82 As Label
	Friend WithEvents CaptionLabel83 As Label
	Friend WithEvents CaptionLabel84 As Label
	Friend WithEvents CaptionLabel85 As Label
	Friend WithEvents ChoiceItem119 As ComboItem
	Friend WithEvents ChoiceItem120 As ComboItem
	Friend WithEvents CaptionLabel86 As Label
	Friend WithEvents CaptionLabel87 As Label
	Friend WithEvents CaptionLabel88 As Label
	Friend WithEvents ChoiceItem121 As ComboItem
	Friend WithEvents ChoiceItem122 As ComboItem
	Friend WithEvents CaptionLabel89 As Label
	Friend WithEvents CaptionLabel90 As Label
	Friend WithEvents CaptionLabel91 As Label
	Friend WithEvents ChoiceItem123 As ComboItem
	Friend WithEvents ChoiceItem124 As ComboItem
	Friend WithEvents CaptionLabel92 As Label
	Friend WithEvents CaptionLabel93 As Label
	Friend WithEvents CaptionLabel94 As Label
	Friend WithEvents ChoiceItem125 As ComboItem
	Friend WithEvents ChoiceItem126 As ComboItem
	Friend WithEvents CaptionLabel95 As Label
	Friend WithEvents CaptionLabel96 As Label
	Friend WithEvents CaptionLabel97 As Label
	Friend WithEvents CaptionLabel98 As Label
	Friend WithEvents CaptionLabel99 As Label
#End Region
End Class
End Namespace
