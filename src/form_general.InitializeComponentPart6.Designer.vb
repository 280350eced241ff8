Imports ComponentFactory.Krypton.Toolkit

Partial Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_general))
        CType(KryptonPaletteMinimal.ButtonSpecs.DropDown, ComponentFactory.Krypton.Toolkit.KryptonPaletteButtonSpecBase).Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.LowProfile
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonAlternate.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonAlternate.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonAlternate.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonAlternate.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonAlternate.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonAlternate.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonAlternate.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StateCheckedPressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StateCheckedTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StateCheckedTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StateCommon.Border.DrawBorders = CType((PaletteDrawBorders.All Or PaletteDrawBorders.Top), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StateCommon.Border.Rounding = 0
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StateCommon.Border.Width = 0
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Switch25
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Switch25
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonCommon.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Switch25
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonGallery.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonGallery.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonGallery.StateCommon.Border.Color1 = System.Drawing.Color.Silver
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonGallery.StateCommon.Border.Color2 = System.Drawing.Color.Silver
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonGallery.StateCommon.Border.DrawBorders = CType((PaletteDrawBorders.All Or PaletteDrawBorders.Top), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonGallery.StateCommon.Border.Width = 1
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonStandalone.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonStandalone.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonStandalone.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonStandalone.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonStandalone.StateDisabled.Content.LongText.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonStandalone.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.ButtonStyles.ButtonStandalone.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.Common.StateCommon.Border.Color1 = System.Drawing.Color.Silver
        Me.KryptonPaletteMinimal.Common.StateCommon.Border.DrawBorders = CType((PaletteDrawBorders.All Or PaletteDrawBorders.Top), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPaletteMinimal.Common.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KryptonPaletteMinimal.Common.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteMinimal.FormStyles.FormCommon.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.FormStyles.FormCommon.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.FormStyles.FormCommon.StateCommon.Border.DrawBorders = CType((PaletteDrawBorders.All Or PaletteDrawBorders.Top), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPaletteMinimal.FormStyles.FormCommon.StateCommon.Border.Rounding = 0.0!
        Me.KryptonPaletteMinimal.HeaderStyles.HeaderForm.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.HeaderStyles.HeaderForm.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPaletteMinimal.HeaderStyles.HeaderForm.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonPaletteMinimal.HeaderStyles.HeaderForm.StateCommon.Border.Rounding = 0.0!
        Me.KryptonPaletteMinimal.HeaderStyles.HeaderForm.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteMinimal.HeaderStyles.HeaderForm.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteMinimal.HeaderStyles.HeaderPrimary.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonPaletteMinimal.HeaderStyles.HeaderPrimary.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteMinimal.InputControlStyles.InputControlRibbon.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.KryptonPaletteMinimal.LabelStyles.LabelCommon.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KryptonPaletteMinimal.LabelStyles.LabelCommon.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.KryptonPaletteMinimal.LabelStyles.LabelSuperTip.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.KryptonPaletteMinimal.LabelStyles.LabelSuperTip.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.KryptonPaletteMinimal.LabelStyles.LabelTitleControl.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.KryptonPaletteMinimal.LabelStyles.LabelToolTip.StateCommon.ShortText.Color1 = System.Drawing.Color.Gray
        Me.KryptonPaletteMinimal.LabelStyles.LabelToolTip.StateCommon.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        Me.OpenFileDialog1.Filter = "Gold! PassCage soubor (*.gpc)|*.gpc"
        Me.SaveFileDialog1.Filter = "Gold! PassCage soubor (*.gpc)|*.gpc"
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton1)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton2)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton3)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton4)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton5)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.KryptonCheckButton6)
        Me.KryptonContextMenuHeading1.ExtraText = ""
        Me.KryptonContextMenuHeading3.ExtraText = ""
        Me.KryptonContextMenuItem2.Text = "Menu Item"
        Me.timSecure.Interval = 8570
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1047, 614)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonGroup1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "form_general"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gold! PassCage"
        CType(Me.panFavorite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panFavorite.ResumeLayout(False)
        Me.panFavorite.PerformLayout()
        CType(Me.panFavMore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panFavMore.ResumeLayout(False)
        Me.panFavMore.PerformLayout()
        CType(Me.cbExpireIf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbExpire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbKategorieFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.tabNAV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNAV.ResumeLayout(False)
        CType(Me.PAN_GENERAL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAN_GENERAL.ResumeLayout(False)
        Me.PAN_GENERAL.PerformLayout()
        CType(Me.pbIntro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.Panel.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.cbSection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAN_EDIT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAN_EDIT.ResumeLayout(False)
        Me.PAN_EDIT.PerformLayout()
        CType(Me.panGenerator.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panGenerator.Panel.ResumeLayout(False)
        Me.panGenerator.Panel.PerformLayout()
        CType(Me.panGenerator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panGenerator.ResumeLayout(False)
        CType(Me.cbEditSection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAN_PRINT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAN_PRINT.ResumeLayout(False)
        Me.PAN_PRINT.PerformLayout()
        CType(Me.PAN_NOTE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAN_NOTE.ResumeLayout(False)
        Me.PAN_NOTE.PerformLayout()
        CType(Me.PAN_FILE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAN_FILE.ResumeLayout(False)
        Me.PAN_FILE.PerformLayout()
        CType(Me.lbListZáloh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBackupHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAN_HELP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAN_HELP.ResumeLayout(False)
        Me.PAN_HELP.PerformLayout()
        CType(Me.PAN_ABOUT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAN_ABOUT.ResumeLayout(False)
        Me.PAN_ABOUT.PerformLayout()
        CType(Me.KryptonCheckSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
