<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMain
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.MetroShell1 = New DevComponents.DotNetBar.Metro.MetroShell()
        Me.SettingsButton = New DevComponents.DotNetBar.ButtonX()
        Me.AboutButton = New DevComponents.DotNetBar.ButtonX()
        Me.MetroStatusBar1 = New DevComponents.DotNetBar.Metro.MetroStatusBar()
        Me.SectionLabel = New DevComponents.DotNetBar.LabelItem()
        Me.ActionLabel = New DevComponents.DotNetBar.LabelItem()
        Me.SuspendLayout()
        '
        'MetroShell1
        '
        Me.MetroShell1.BackColor = System.Drawing.Color.White
        Me.MetroShell1.CaptionVisible = True
        Me.MetroShell1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroShell1.ForeColor = System.Drawing.Color.Black
        Me.MetroShell1.Location = New System.Drawing.Point(1, 1)
        Me.MetroShell1.Name = "MetroShell1"
        Me.MetroShell1.Size = New System.Drawing.Size(515, 30)
        Me.MetroShell1.TabIndex = 0
        Me.MetroShell1.TabStripFont = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SettingsButton
        '
        Me.SettingsButton.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SettingsButton.Location = New System.Drawing.Point(262, 45)
        Me.SettingsButton.Name = "SettingsButton"
        Me.SettingsButton.Size = New System.Drawing.Size(242, 23)
        Me.SettingsButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SettingsButton.TabIndex = 1
        Me.SettingsButton.Text = "إعداد اتصال الخادم"
        '
        'AboutButton
        '
        Me.AboutButton.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.AboutButton.Location = New System.Drawing.Point(10, 45)
        Me.AboutButton.Name = "AboutButton"
        Me.AboutButton.Size = New System.Drawing.Size(242, 23)
        Me.AboutButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AboutButton.TabIndex = 2
        Me.AboutButton.Text = "حول البرنامج"
        '
        'MetroStatusBar1
        '
        Me.MetroStatusBar1.BackColor = System.Drawing.Color.White
        Me.MetroStatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MetroStatusBar1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroStatusBar1.ForeColor = System.Drawing.Color.Black
        Me.MetroStatusBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SectionLabel, Me.ActionLabel})
        Me.MetroStatusBar1.Location = New System.Drawing.Point(1, 82)
        Me.MetroStatusBar1.Name = "MetroStatusBar1"
        Me.MetroStatusBar1.ResizeHandleVisible = False
        Me.MetroStatusBar1.Size = New System.Drawing.Size(515, 31)
        Me.MetroStatusBar1.TabIndex = 3
        '
        'SectionLabel
        '
        Me.SectionLabel.Name = "SectionLabel"
        '
        'ActionLabel
        '
        Me.ActionLabel.Name = "ActionLabel"
        '
        'frmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(517, 114)
        Me.Controls.Add(Me.AboutButton)
        Me.Controls.Add(Me.SettingsButton)
        Me.Controls.Add(Me.MetroStatusBar1)
        Me.Controls.Add(Me.MetroShell1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Sizable = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الشاشة الرئيسية"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MetroShell1 As DevComponents.DotNetBar.Metro.MetroShell
    Friend WithEvents SettingsButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents AboutButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MetroStatusBar1 As DevComponents.DotNetBar.Metro.MetroStatusBar
    Friend WithEvents SectionLabel As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ActionLabel As DevComponents.DotNetBar.LabelItem
End Class
