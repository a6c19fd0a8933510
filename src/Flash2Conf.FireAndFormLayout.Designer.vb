Partial Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraGrid_Reaction.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance65.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance65.BackColor2 = System.Drawing.SystemColors.Control
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance65.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid_Reaction.DisplayLayout.GroupByBox.PromptAppearance = Appearance65
        Me.UltraGrid_Reaction.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid_Reaction.DisplayLayout.MaxRowScrollRegions = 1
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Appearance66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid_Reaction.DisplayLayout.Override.ActiveCellAppearance = Appearance66
        Appearance67.BackColor = System.Drawing.SystemColors.Highlight
        Appearance67.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid_Reaction.DisplayLayout.Override.ActiveRowAppearance = Appearance67
        Me.UltraGrid_Reaction.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid_Reaction.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance68.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid_Reaction.DisplayLayout.Override.CardAreaAppearance = Appearance68
        Appearance70.BorderColor = System.Drawing.Color.Silver
        Appearance70.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid_Reaction.DisplayLayout.Override.CellAppearance = Appearance70
        Me.UltraGrid_Reaction.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid_Reaction.DisplayLayout.Override.CellPadding = 0
        Appearance71.BackColor = System.Drawing.SystemColors.Control
        Appearance71.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance71.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance71.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid_Reaction.DisplayLayout.Override.GroupByRowAppearance = Appearance71
        Appearance72.TextHAlignAsString = "Left"
        Me.UltraGrid_Reaction.DisplayLayout.Override.HeaderAppearance = Appearance72
        Me.UltraGrid_Reaction.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid_Reaction.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance69.BackColor = System.Drawing.SystemColors.Window
        Appearance69.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid_Reaction.DisplayLayout.Override.RowAppearance = Appearance69
        Me.UltraGrid_Reaction.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance73.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid_Reaction.DisplayLayout.Override.TemplateAddRowAppearance = Appearance73
        Me.UltraGrid_Reaction.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid_Reaction.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid_Reaction.Location = New System.Drawing.Point(10, 49)
        Me.UltraGrid_Reaction.Name = "UltraGrid_Reaction"
        Me.UltraGrid_Reaction.Size = New System.Drawing.Size(260, 100)
        Me.UltraGrid_Reaction.TabIndex = 16
        Me.UltraGrid_Reaction.Text = "UltraGrid2"
        '
        'CboRxn
        '
        Me.CboRxn.BackColor = System.Drawing.SystemColors.Window
        Me.CboRxn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CboRxn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CboRxn.Location = New System.Drawing.Point(130, 19)
        Me.CboRxn.Name = "CboRxn"
        Me.CboRxn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CboRxn.Size = New System.Drawing.Size(89, 21)
        Me.CboRxn.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(130, 17)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Selected reaction set:"
        '
        'cmdEditRxn
        '
        Me.cmdEditRxn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEditRxn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEditRxn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEditRxn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEditRxn.Location = New System.Drawing.Point(299, 18)
        Me.cmdEditRxn.Name = "cmdEditRxn"
        Me.cmdEditRxn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEditRxn.Size = New System.Drawing.Size(97, 21)
        Me.cmdEditRxn.TabIndex = 126
        Me.cmdEditRxn.Text = "Edit reaction set"
        Me.cmdEditRxn.UseVisualStyleBackColor = False
        '
        'NewReactionButton
        '
        Me.NewReactionButton.BackColor = System.Drawing.SystemColors.Control
        Me.NewReactionButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.NewReactionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewReactionButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NewReactionButton.Location = New System.Drawing.Point(154, 18)
        Me.NewReactionButton.Name = "NewReactionButton"
        Me.NewReactionButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NewReactionButton.Size = New System.Drawing.Size(97, 21)
        Me.NewReactionButton.TabIndex = 120
        Me.NewReactionButton.Text = "New reaction set"
        Me.NewReactionButton.UseVisualStyleBackColor = False
        '
        'RcStrSwitchCheck
        '
        Me.RcStrSwitchCheck.BackColor = System.Drawing.SystemColors.Control
        Me.RcStrSwitchCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.RcStrSwitchCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcStrSwitchCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RcStrSwitchCheck.Location = New System.Drawing.Point(12, 18)
        Me.RcStrSwitchCheck.Name = "RcStrSwitchCheck"
        Me.RcStrSwitchCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RcStrSwitchCheck.Size = New System.Drawing.Size(136, 21)
        Me.RcStrSwitchCheck.TabIndex = 113
        Me.RcStrSwitchCheck.Text = "Disable reactions"
        Me.RcStrSwitchCheck.UseVisualStyleBackColor = False
        '
        '_SSTabrcstrconfig_TabPage6
        '
        Me._SSTabrcstrconfig_TabPage6.Controls.Add(Me.FireConf1)
        Me._SSTabrcstrconfig_TabPage6.Location = New System.Drawing.Point(4, 22)
        Me._SSTabrcstrconfig_TabPage6.Name = "_SSTabrcstrconfig_TabPage6"
        Me._SSTabrcstrconfig_TabPage6.Size = New System.Drawing.Size(497, 386)
        Me._SSTabrcstrconfig_TabPage6.TabIndex = 6
        Me._SSTabrcstrconfig_TabPage6.Text = "Fire"
        '
        'FireConf1
        '
        Me.FireConf1.ControlContext = Nothing
        Me.FireConf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FireConf1.Location = New System.Drawing.Point(-2, 3)
        Me.FireConf1.Name = "FireConf1"
        Me.FireConf1.OCXhWnd = 0
        Me.FireConf1.Size = New System.Drawing.Size(413, 367)
        Me.FireConf1.TabIndex = 0
        Me.FireConf1.VBUtils = Nothing
        '
        'lblrunstat
        '
        Me.lblrunstat.BackColor = System.Drawing.SystemColors.Control
        Me.lblrunstat.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblrunstat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrunstat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblrunstat.Location = New System.Drawing.Point(19, 425)
        Me.lblrunstat.Name = "lblrunstat"
        Me.lblrunstat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblrunstat.Size = New System.Drawing.Size(296, 19)
        Me.lblrunstat.TabIndex = 237
        '
        'Flash2Conf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FrmMain)
        Me.Name = "Flash2Conf"
        Me.Size = New System.Drawing.Size(520, 461)
        Me.FrmMain.ResumeLayout(False)
        Me.SSTabrcstrconfig.ResumeLayout(False)
        Me._SSTabrcstrconfig_TabPage0.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.frmVesDim.ResumeLayout(False)
        Me.frmVesDim.PerformLayout()
        Me.Frmvescon.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.UltraGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        CType(Me.UltraGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me._SSTabrcstrconfig_TabPage1.ResumeLayout(False)
        Me.frmCatOpt.ResumeLayout(False)
        Me.Frmcatdim.ResumeLayout(False)
        Me.Frmcatdim.PerformLayout()
        Me.Frmcatalyst.ResumeLayout(False)
        Me.Frmcatalyst.PerformLayout()
        Me._SSTabrcstrconfig_TabPage2.ResumeLayout(False)
        Me.Frmdiseng.ResumeLayout(False)
        Me.Frmdiseng.PerformLayout()
        Me.Frmswell.ResumeLayout(False)
        Me.FrmPortFlow.ResumeLayout(False)
        Me.FrmPortFlow.PerformLayout()
        Me._SSTabrcstrconfig_TabPage3.ResumeLayout(False)
        Me.tabHeating.ResumeLayout(False)
        Me._tabHeating_TabPage0.ResumeLayout(False)
        Me.Frmhtset.ResumeLayout(False)
        Me.Frmhtset.PerformLayout()
        Me._tabHeating_TabPage1.ResumeLayout(False)
        Me.Frmtvent.ResumeLayout(False)
        Me.Frmtvent.PerformLayout()
        Me.Frmhtspec.ResumeLayout(False)
        Me.Frmhtspec.PerformLayout()
        Me._tabHeating_TabPage2.ResumeLayout(False)
        Me.frmEqhtset.ResumeLayout(False)
        Me.frmEqhtset.PerformLayout()
        Me.HeaterEquipmentGroup.ResumeLayout(False)
        Me._tabHeating_TabPage3.ResumeLayout(False)
        Me.QcalSettingsGroup.ResumeLayout(False)
        Me.QcalSettingsGroup.PerformLayout()
        Me._SSTabrcstrconfig_TabPage4.ResumeLayout(False)
        Me.FrmInert.ResumeLayout(False)
        Me.Frmpsoec.ResumeLayout(False)
        Me.Frmpsoec.PerformLayout()
        Me.frmInitialComposition.ResumeLayout(False)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmSpecStat.ResumeLayout(False)
        Me._SSTabrcstrconfig_TabPage5.ResumeLayout(False)
        Me.frmreacobj.ResumeLayout(False)
        Me.frmreacobj.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.frmAct.ResumeLayout(False)
        CType(Me.UltraGrid_Reaction, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabrcstrconfig_TabPage6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
