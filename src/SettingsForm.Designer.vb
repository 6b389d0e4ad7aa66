<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm))
        Me.AppShell2 = New DevComponents.DotNetBar.Metro.MetroShell()
        Me.Styles = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.StatusBar = New DevComponents.DotNetBar.Metro.MetroStatusBar()
        Me.StatusLabel = New DevComponents.DotNetBar.LabelItem()
        Me.HeaderLabel = New DevComponents.DotNetBar.LabelX()
        Me.OptionsPanel = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.NameBox = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ValueBox2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.FileBox = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ThirdLabel2 = New DevComponents.DotNetBar.LabelX()
        Me.SecondLabel2 = New DevComponents.DotNetBar.LabelX()
        Me.SaveButton = New DevComponents.DotNetBar.ButtonX()
        Me.SecondaryButton2 = New DevComponents.DotNetBar.ButtonX()
        Me.OptionsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'AppShell2
        '
        Me.AppShell2.BackColor = System.Drawing.Color.White
        Me.AppShell2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AppShell2.CaptionVisible = True
        Me.AppShell2.Dock = System.Windows.Forms.DockStyle.Top
        Me.AppShell2.ForeColor = System.Drawing.Color.Black
        Me.AppShell2.HelpButtonText = Nothing
        Me.AppShell2.HelpButtonVisible = False
        Me.AppShell2.KeyTipsFont = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.AppShell2.Location = New System.Drawing.Point(1, 1)
        Me.AppShell2.Name = "MetroShell1"
        Me.AppShell2.SettingsButtonVisible = False
        Me.AppShell2.Size = New System.Drawing.Size(515, 181)
        Me.AppShell2.SystemText.MaximizeRibbonText = "تكبير الشريط"
        Me.AppShell2.SystemText.MinimizeRibbonText = "تصغير الشريط"
        Me.AppShell2.SystemText.QatAddItemText = "اضف إلي شريط الأدوات السريع"
        Me.AppShell2.SystemText.QatCustomizeMenuLabel = "تخصيص شريط الأدوات السريع"
        Me.AppShell2.SystemText.QatCustomizeText = "&تخصيص..."
        Me.AppShell2.SystemText.QatDialogAddButton = "إضافة >>"
        Me.AppShell2.SystemText.QatDialogCancelButton = "إلغاء"
        Me.AppShell2.SystemText.QatDialogCaption = "تخصيص شريط الأدوات السريع"
        Me.AppShell2.SystemText.QatDialogCategoriesLabel = "اختر الأوامر من:"
        Me.AppShell2.SystemText.QatDialogOkButton = "موافق"
        Me.AppShell2.SystemText.QatDialogPlacementCheckbox = "شريط فوق الشريط"
        Me.AppShell2.SystemText.QatDialogRemoveButton = "<< إزالة"
        Me.AppShell2.SystemText.QatPlaceAboveRibbonText = "عرض شريط الأدوات فوق الشريط"
        Me.AppShell2.SystemText.QatPlaceBelowRibbonText = "شريط فوق الشريط"
        Me.AppShell2.SystemText.QatRemoveItemText = "إزالة من شريط الاوامر السريع"
        Me.AppShell2.TabIndex = 0
        Me.AppShell2.TabStripFont = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppShell2.Tag = "LT"
        Me.AppShell2.Text = "MetroShell1"
        '
        'Styles
        '
        Me.Styles.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.Styles.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(26, Byte), Integer)))
        '
        'StatusBar
        '
        Me.StatusBar.BackColor = System.Drawing.Color.White
        Me.StatusBar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StatusBar.ContainerControlProcessDialogKey = True
        Me.StatusBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar.DragDropSupport = True
        Me.StatusBar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar.ForeColor = System.Drawing.Color.Black
        Me.StatusBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.StatusLabel})
        Me.StatusBar.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.StatusBar.Location = New System.Drawing.Point(1, 179)
        Me.StatusBar.Name = "MetroStatusBar1"
        Me.StatusBar.ResizeHandleVisible = False
        Me.StatusBar.Size = New System.Drawing.Size(515, 35)
        Me.StatusBar.TabIndex = 1
        Me.StatusBar.Tag = "LT"
        Me.StatusBar.Text = "MetroStatusBar1"
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "LabelItem1"
        Me.StatusLabel.Symbol = ""
        Me.StatusLabel.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.StatusLabel.Text = "إعداد اتصال الخادم"
        '
        'HeaderLabel
        '
        Me.HeaderLabel.BackColor = System.Drawing.Color.Transparent
        Me.HeaderLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HeaderLabel.ForeColor = System.Drawing.Color.Black
        Me.HeaderLabel.Location = New System.Drawing.Point(3, 3)
        Me.HeaderLabel.Name = "LabelX1"
        Me.HeaderLabel.Size = New System.Drawing.Size(109, 23)
        Me.HeaderLabel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.HeaderLabel.TabIndex = 2
        Me.HeaderLabel.Tag = "LT"
        Me.HeaderLabel.Text = "مجلد قاعدة البيانات"
        '
        'OptionsPanel
        '
        Me.OptionsPanel.BackColor = System.Drawing.Color.White
        Me.OptionsPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.OptionsPanel.Controls.Add(Me.NameBox)
        Me.OptionsPanel.Controls.Add(Me.ValueBox2)
        Me.OptionsPanel.Controls.Add(Me.FileBox)
        Me.OptionsPanel.Controls.Add(Me.ThirdLabel2)
        Me.OptionsPanel.Controls.Add(Me.SecondLabel2)
        Me.OptionsPanel.Controls.Add(Me.HeaderLabel)
        Me.OptionsPanel.DisabledBackColor = System.Drawing.Color.Empty
        Me.OptionsPanel.Location = New System.Drawing.Point(4, 34)
        Me.OptionsPanel.Name = "GroupPanel1"
        Me.OptionsPanel.Size = New System.Drawing.Size(509, 109)
        '
        '
        '
        Me.OptionsPanel.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.OptionsPanel.Style.BackColorGradientAngle = 90
        Me.OptionsPanel.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.OptionsPanel.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.OptionsPanel.Style.BorderBottomWidth = 1
        Me.OptionsPanel.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.OptionsPanel.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.OptionsPanel.Style.BorderLeftWidth = 1
        Me.OptionsPanel.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.OptionsPanel.Style.BorderRightWidth = 1
        Me.OptionsPanel.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.OptionsPanel.Style.BorderTopWidth = 1
        Me.OptionsPanel.Style.CornerDiameter = 4
        Me.OptionsPanel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.OptionsPanel.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.OptionsPanel.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.OptionsPanel.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.OptionsPanel.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.OptionsPanel.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OptionsPanel.TabIndex = 3
        Me.OptionsPanel.Tag = "LT"
        Me.OptionsPanel.Text = "معلومات قاعدة البيانات"
        '
        'NameBox
        '
        Me.NameBox.BackColor = System.Drawing.Color.White
        Me.NameBox.Border.Class = "TextBoxBorder"
        Me.NameBox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NameBox.DisabledBackColor = System.Drawing.Color.White
        Me.NameBox.ForeColor = System.Drawing.Color.Black
        Me.NameBox.Location = New System.Drawing.Point(118, 60)
        Me.NameBox.Name = "TextBoxX3"
        Me.NameBox.PreventEnterBeep = True
        Me.NameBox.Size = New System.Drawing.Size(379, 22)
        Me.NameBox.TabIndex = 7
        Me.NameBox.WatermarkText = "عفواً، ادخل كلمة سر قاعدة البيانات..."
        '
        'ValueBox2
        '
        Me.ValueBox2.BackColor = System.Drawing.Color.White
        Me.ValueBox2.Border.Class = "TextBoxBorder"
        Me.ValueBox2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ValueBox2.DisabledBackColor = System.Drawing.Color.White
        Me.ValueBox2.ForeColor = System.Drawing.Color.Black
        Me.ValueBox2.Location = New System.Drawing.Point(118, 32)
        Me.ValueBox2.Name = "TextBoxX2"
        Me.ValueBox2.PreventEnterBeep = True
        Me.ValueBox2.Size = New System.Drawing.Size(379, 22)
        Me.ValueBox2.TabIndex = 6
        Me.ValueBox2.WatermarkText = "عفواً، ادخل اسم قاعدة البيانات..."
        '
        'FileBox
        '
        Me.FileBox.BackColor = System.Drawing.Color.White
        Me.FileBox.Border.Class = "TextBoxBorder"
        Me.FileBox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FileBox.DisabledBackColor = System.Drawing.Color.White
        Me.FileBox.ForeColor = System.Drawing.Color.Black
        Me.FileBox.Location = New System.Drawing.Point(118, 4)
        Me.FileBox.Name = "TextBoxX1"
        Me.FileBox.PreventEnterBeep = True
        Me.FileBox.Size = New System.Drawing.Size(379, 22)
        Me.FileBox.TabIndex = 5
        Me.FileBox.WatermarkText = "عفواً، ادخل مسار قاعدة البيانات (Server)..."
        '
        'ThirdLabel2
        '
        Me.ThirdLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ThirdLabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ThirdLabel2.ForeColor = System.Drawing.Color.Black
        Me.ThirdLabel2.Location = New System.Drawing.Point(3, 61)
        Me.ThirdLabel2.Name = "LabelX2"
        Me.ThirdLabel2.Size = New System.Drawing.Size(109, 23)
        Me.ThirdLabel2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ThirdLabel2.TabIndex = 4
        Me.ThirdLabel2.Tag = "LT"
        Me.ThirdLabel2.Text = "كلمة سر قاعدة البيانات"
        '
        'SecondLabel2
        '
        Me.SecondLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SecondLabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SecondLabel2.ForeColor = System.Drawing.Color.Black
        Me.SecondLabel2.Location = New System.Drawing.Point(3, 32)
        Me.SecondLabel2.Name = "LabelX3"
        Me.SecondLabel2.Size = New System.Drawing.Size(109, 23)
        Me.SecondLabel2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SecondLabel2.TabIndex = 3
        Me.SecondLabel2.Tag = "LT"
        Me.SecondLabel2.Text = "اسم قاعدة البيانات"
        '
        'SaveButton
        '
        Me.SaveButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SaveButton.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SaveButton.Location = New System.Drawing.Point(262, 149)
        Me.SaveButton.Name = "ButtonX1"
        Me.SaveButton.Size = New System.Drawing.Size(242, 23)
        Me.SaveButton.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SaveButton.TabIndex = 4
        Me.SaveButton.Tag = "LT"
        Me.SaveButton.Text = "انهاء"
        '
        'SecondaryButton2
        '
        Me.SecondaryButton2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SecondaryButton2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.SecondaryButton2.Location = New System.Drawing.Point(10, 149)
        Me.SecondaryButton2.Name = "ButtonX2"
        Me.SecondaryButton2.Size = New System.Drawing.Size(242, 23)
        Me.SecondaryButton2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SecondaryButton2.TabIndex = 5
        Me.SecondaryButton2.Tag = "LT"
        Me.SecondaryButton2.Text = "حفظ الاعدادات"
        '
        'SettingsForm
        '
        Me.AllowDrop = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(517, 215)
        Me.Controls.Add(Me.SecondaryButton2)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.OptionsPanel)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.AppShell2)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConnectionDetailsDialog"
        Me.Sizable = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "LT"
        Me.Text = "إعداد اتصال الخادم"
        Me.OptionsPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AppShell2 As DevComponents.DotNetBar.Metro.MetroShell
    Friend WithEvents Styles As DevComponents.DotNetBar.StyleManager
    Friend WithEvents StatusBar As DevComponents.DotNetBar.Metro.MetroStatusBar
    Friend WithEvents StatusLabel As DevComponents.DotNetBar.LabelItem
    Friend WithEvents HeaderLabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents OptionsPanel As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ThirdLabel2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SecondLabel2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SaveButton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SecondaryButton2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents NameBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ValueBox2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents FileBox As DevComponents.DotNetBar.Controls.TextBoxX
End Class
