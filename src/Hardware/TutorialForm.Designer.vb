Imports System.ComponentModel
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro
Imports DevComponents.Editors
Imports DevComponents.Editors.DateTimeAdv
Imports Infrastructure

Namespace Hardware
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TutorialForm
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
     <System.Diagnostics.DebuggerNonUserCode()> _
     Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TutorialForm))
        Me.StyleManager = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.PreviewBox = New System.Windows.Forms.PictureBox()
        Me.TutorialButton = New DevComponents.DotNetBar.ButtonX()
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StyleManager
        '
        Me.StyleManager.ManagerColorTint = System.Drawing.Color.Black
        Me.StyleManager.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.Black, System.Drawing.Color.Black)
        '
        'PreviewBox
        '
        Me.PreviewBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewBox.Image = Infrastructure.Resources.WindowBitmap
        Me.PreviewBox.Location = New System.Drawing.Point(0, 0)
        Me.PreviewBox.Name = "PreviewBox"
        Me.PreviewBox.Size = New System.Drawing.Size(510, 439)
        Me.PreviewBox.TabIndex = 0
        Me.PreviewBox.TabStop = False
        '
        'TutorialButton
        '
        Me.TutorialButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TutorialButton.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.TutorialButton.Location = New System.Drawing.Point(202, 378)
        Me.TutorialButton.Name = "TutorialButton"
        Me.TutorialButton.Size = New System.Drawing.Size(221, 30)
        Me.TutorialButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TutorialButton.TabIndex = 16
        Me.TutorialButton.TabStop = False
        Me.TutorialButton.Text = "Videolu Anlatım için Tıklayın !"
        '
        'TutorialForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(510, 439)
        Me.Controls.Add(Me.TutorialButton)
        Me.Controls.Add(Me.PreviewBox)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "PncSydBlg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P3nc3r3 S4yd4ml4ştırıcısı Kullan1m1"
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StyleManager As DevComponents.DotNetBar.StyleManager
    Friend WithEvents PreviewBox As System.Windows.Forms.PictureBox
    Private WithEvents TutorialButton As ButtonX
End Class
End Namespace
