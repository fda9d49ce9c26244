Partial Class frmTanzimat
    Inherits DevComponents.DotNetBar.Office2007Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTanzimat))
        Me.ButtonX6.Location = New System.Drawing.Point(22, 326)
        Me.ButtonX6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(147, 46)
        Me.ButtonX6.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX6.TabIndex = 96
        Me.ButtonX6.Text = "انصــــــراف"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(382, 164)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(227, 202)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 93
        Me.PictureBox1.TabStop = False
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.FixedTabSize = New System.Drawing.Size(130, 30)
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "تغییر ظاهری"
        Me.SuperTabItem2.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.GroupPanel11)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX5)
        Me.SuperTabControlPanel3.Controls.Add(Me.txtSalem)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX2)
        Me.SuperTabControlPanel3.Controls.Add(Me.LabelX1)
        Me.SuperTabControlPanel3.Controls.Add(Me.txtKhodro)
        Me.SuperTabControlPanel3.Controls.Add(Me.txtColor)
        Me.SuperTabControlPanel3.Controls.Add(Me.ButtonX7)
        Me.SuperTabControlPanel3.Controls.Add(Me.ButtonX3)
        Me.SuperTabControlPanel3.Controls.Add(Me.ButtonX2)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 32)
        Me.SuperTabControlPanel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(836, 487)
        Me.SuperTabControlPanel3.TabIndex = 2
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'GroupPanel11
        '
        Me.GroupPanel11.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel11.Controls.Add(Me.ButtonX17)
        Me.GroupPanel11.Controls.Add(Me.LabelX30)
        Me.GroupPanel11.Controls.Add(Me.txtMatnN)
        Me.GroupPanel11.Controls.Add(Me.LabelX28)
        Me.GroupPanel11.Controls.Add(Me.txtMatn)
        Me.GroupPanel11.Controls.Add(Me.ButtonX1)
        Me.GroupPanel11.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel11.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupPanel11.Location = New System.Drawing.Point(22, 136)
        Me.GroupPanel11.Name = "GroupPanel11"
        Me.GroupPanel11.Size = New System.Drawing.Size(799, 129)
        Me.GroupPanel11.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel11.Style.BackColorGradientAngle = 90
        Me.GroupPanel11.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel11.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderBottomWidth = 1
        Me.GroupPanel11.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel11.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderLeftWidth = 1
        Me.GroupPanel11.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderRightWidth = 1
        Me.GroupPanel11.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderTopWidth = 1
        Me.GroupPanel11.Style.CornerDiameter = 4
        Me.GroupPanel11.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel11.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel11.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel11.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel11.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel11.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel11.TabIndex = 23
        Me.GroupPanel11.Text = "تعریف کلید برای کیبورد"
        '
        'ButtonX17
        '
        Me.ButtonX17.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX17.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX17.Image = My.Resources.Resources.edit
        Me.ButtonX17.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX17.Location = New System.Drawing.Point(22, 12)
        Me.ButtonX17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX17.Name = "ButtonX17"
        Me.ButtonX17.Size = New System.Drawing.Size(213, 66)
        Me.ButtonX17.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX17.TabIndex = 26
        Me.ButtonX17.Text = "ویرایش کلید های کیبورد"
        '
        'LabelX30
        '
        Me.LabelX30.BackColor = System.Drawing.Color.Transparent
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX30.Location = New System.Drawing.Point(702, 49)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(84, 23)
        Me.LabelX30.TabIndex = 25
        Me.LabelX30.Text = "متن نمایشی"
        '
        'txtMatnN
        '
        Me.txtMatnN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMatnN.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtMatnN.Location = New System.Drawing.Point(318, 47)
        Me.txtMatnN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtMatnN.Name = "txtMatnN"
        Me.txtMatnN.Size = New System.Drawing.Size(379, 31)
        Me.txtMatnN.TabIndex = 24
        '
        'LabelX28
        '
        Me.LabelX28.BackColor = System.Drawing.Color.Transparent
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX28.Location = New System.Drawing.Point(702, 12)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(84, 23)
        Me.LabelX28.TabIndex = 23
        Me.LabelX28.Text = "متن کلید"
        '
        'txtMatn
        '
        Me.txtMatn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMatn.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtMatn.Location = New System.Drawing.Point(318, 10)
        Me.txtMatn.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtMatn.Name = "txtMatn"
        Me.txtMatn.Size = New System.Drawing.Size(379, 31)
        Me.txtMatn.TabIndex = 20
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX1.Enabled = False
        Me.ButtonX1.Image = My.Resources.Resources.Save
        Me.ButtonX1.Location = New System.Drawing.Point(243, 12)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(67, 66)
        Me.ButtonX1.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX1.TabIndex = 13
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(743, 97)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.TabIndex = 22
        Me.LabelX5.Text = "ســـــا لـــم"
        '
        'txtSalem
        '
        Me.txtSalem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSalem.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtSalem.Location = New System.Drawing.Point(64, 95)
        Me.txtSalem.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSalem.Name = "txtSalem"
        Me.txtSalem.Size = New System.Drawing.Size(672, 31)
        Me.txtSalem.TabIndex = 20
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(696, 15)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(122, 23)
        Me.LabelX2.TabIndex = 19
        Me.LabelX2.Text = "افزودن رنگ جدید"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(696, 56)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(122, 23)
        Me.LabelX1.TabIndex = 18
        Me.LabelX1.Text = "افزودن خودرو جدید"
        '
        'txtKhodro
        '
        Me.txtKhodro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKhodro.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtKhodro.Location = New System.Drawing.Point(388, 54)
        Me.txtKhodro.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtKhodro.Name = "txtKhodro"
        Me.txtKhodro.Size = New System.Drawing.Size(301, 31)
        Me.txtKhodro.TabIndex = 15
        '
        'txtColor
        '
        Me.txtColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtColor.Font = New System.Drawing.Font("B Zar", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtColor.Location = New System.Drawing.Point(388, 13)
        Me.txtColor.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtColor.Name = "txtColor"
        Me.txtColor.Size = New System.Drawing.Size(301, 31)
        Me.txtColor.TabIndex = 11
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX7.Image = My.Resources.Resources.Save
        Me.ButtonX7.Location = New System.Drawing.Point(22, 95)
        Me.ButtonX7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX7.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX7.TabIndex = 21
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX3.Image = My.Resources.Resources.Save
        Me.ButtonX3.Location = New System.Drawing.Point(346, 54)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX3.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX3.TabIndex = 17
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX2.Image = My.Resources.Resources.Save
        Me.ButtonX2.Location = New System.Drawing.Point(346, 13)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(34, 31)
        Me.ButtonX2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX2.TabIndex = 16
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.FixedTabSize = New System.Drawing.Size(130, 30)
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = "تنظیمات کاربردی"
        Me.SuperTabItem3.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'frmTanzimat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 22.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(849, 624)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTanzimat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیمات"
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.GroupPanel14.ResumeLayout(False)
        Me.GroupPanel14.PerformLayout()
        Me.GroupPanel13.ResumeLayout(False)
        Me.GroupPanel13.PerformLayout()
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel10.PerformLayout()
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel5.PerformLayout()
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.GroupPanel7.ResumeLayout(False)
        Me.GroupPanel7.PerformLayout()
        Me.GroupPanel8.ResumeLayout(False)
        Me.GroupPanel8.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel4.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.GroupJ.ResumeLayout(False)
        Me.GroupJ.PerformLayout()
        Me.GroupT.ResumeLayout(False)
        Me.GroupT.PerformLayout()
        Me.SuperTabControlPanel5.ResumeLayout(False)
        Me.GroupPanel12.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.SuperTabControlPanel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.SuperTabControlPanel3.PerformLayout()
        Me.GroupPanel11.ResumeLayout(False)
        Me.GroupPanel11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
