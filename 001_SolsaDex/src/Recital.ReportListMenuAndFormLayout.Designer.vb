Partial Class Recital
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem35 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem36 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem37 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem38 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem39 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem40 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem41 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem42 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem43 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem44 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem45 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem46 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem47 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem48 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Recital))
        ValueListItem28.DataValue = 0
        ValueListItem28.DisplayText = "Summary Recital Schedule"
        ValueListItem29.DataValue = 1
        ValueListItem29.DisplayText = "Detailed Recital Schedule"
        ValueListItem30.DataValue = 2
        ValueListItem30.DisplayText = "Recital Performers"
        ValueListItem31.DataValue = 3
        ValueListItem31.DisplayText = "Recital Performers with Notes"
        ValueListItem32.DataValue = 4
        ValueListItem32.DisplayText = "Recital Performers with Dances and Years as School"
        ValueListItem33.DataValue = 5
        ValueListItem33.DisplayText = "Recital NonPerformers"
        ValueListItem34.DataValue = 6
        ValueListItem34.DisplayText = "Recital Picture Schedule"
        ValueListItem35.DataValue = 7
        ValueListItem35.DisplayText = "Recital Picture Schedule by Student"
        ValueListItem36.DataValue = 8
        ValueListItem36.DisplayText = "Recital Rehearsal Schedule"
        ValueListItem37.DataValue = 9
        ValueListItem37.DisplayText = "Recital Rehearsal Schedule by Student"
        ValueListItem38.DataValue = 10
        ValueListItem38.DisplayText = "Recital Lighting Notes"
        ValueListItem39.DataValue = 11
        ValueListItem39.DisplayText = "Recital Set Change Notes"
        ValueListItem40.DataValue = 12
        ValueListItem40.DisplayText = "Recital Rehearsal and Picture Schedule Postcard"
        ValueListItem41.DataValue = 13
        ValueListItem41.DisplayText = "Recital Confirmation"
        ValueListItem42.DataValue = 14
        ValueListItem42.DisplayText = "Recital Confirmation with Rehearsal and Picture Dates"
        ValueListItem43.DataValue = 15
        ValueListItem43.DisplayText = "Recitals and Dances Listed by Students"
        ValueListItem44.DataValue = 16
        ValueListItem44.DisplayText = "Classes Not in Selected Recitals"
        ValueListItem45.DataValue = 17
        ValueListItem45.DisplayText = "Accounts with Multiple Students"
        ValueListItem46.DataValue = 18
        ValueListItem46.DisplayText = "Accounts with Multiple Students and Classes"
        ValueListItem47.DataValue = 19
        ValueListItem47.DisplayText = "Active Accounts and Students"
        ValueListItem48.DataValue = 20
        ValueListItem48.DisplayText = "Active Accounts, Students and Classes"
        ValueListItem4.DataValue = 21
        ValueListItem4.DisplayText = "Active Students with Multiple Classes"
        ValueListItem5.DataValue = 22
        ValueListItem5.DisplayText = "Active Students and Classes Not Marked for Recital"
        ValueListItem7.DataValue = 23
        ValueListItem7.DisplayText = "Recital Labels"
        Me.RecitalReports.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem28, ValueListItem29, ValueListItem30, ValueListItem31, ValueListItem32, ValueListItem33, ValueListItem34, ValueListItem35, ValueListItem36, ValueListItem37, ValueListItem38, ValueListItem39, ValueListItem40, ValueListItem41, ValueListItem42, ValueListItem43, ValueListItem44, ValueListItem45, ValueListItem46, ValueListItem47, ValueListItem48, ValueListItem4, ValueListItem5, ValueListItem7})
        Me.RecitalReports.ItemSpacingVertical = 4
        Me.RecitalReports.Location = New System.Drawing.Point(8, 16)
        Me.RecitalReports.Name = "RecitalReports"
        Me.RecitalReports.Size = New System.Drawing.Size(752, 264)
        Me.RecitalReports.TabIndex = 1
        Me.RecitalReports.Text = "Summary Recital Schedule"
        '
        'RecitalMenu
        '
        Me.RecitalMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecitalMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuRecital, Me.MenuSchedule, Me.MenuLighting, Me.MenuPicture, Me.MenuAnalysis, Me.MenuReports})
        Me.RecitalMenu.Location = New System.Drawing.Point(0, 0)
        Me.RecitalMenu.Name = "RecitalMenu"
        Me.RecitalMenu.Size = New System.Drawing.Size(784, 24)
        Me.RecitalMenu.TabIndex = 2
        Me.RecitalMenu.Text = "RecitalMenu"
        Me.RecitalMenu.Visible = False
        '
        'MenuRecital
        '
        Me.MenuRecital.Name = "MenuRecital"
        Me.MenuRecital.Size = New System.Drawing.Size(69, 20)
        Me.MenuRecital.Text = "Recitals"
        '
        'MenuSchedule
        '
        Me.MenuSchedule.Name = "MenuSchedule"
        Me.MenuSchedule.Size = New System.Drawing.Size(77, 20)
        Me.MenuSchedule.Text = "Schedule"
        '
        'MenuLighting
        '
        Me.MenuLighting.Name = "MenuLighting"
        Me.MenuLighting.Size = New System.Drawing.Size(190, 20)
        Me.MenuLighting.Text = "Lighting && Set Change Notes"
        '
        'MenuPicture
        '
        Me.MenuPicture.Name = "MenuPicture"
        Me.MenuPicture.Size = New System.Drawing.Size(178, 20)
        Me.MenuPicture.Text = "Picture && Rehearsal Dates"
        '
        'MenuAnalysis
        '
        Me.MenuAnalysis.Name = "MenuAnalysis"
        Me.MenuAnalysis.Size = New System.Drawing.Size(137, 20)
        Me.MenuAnalysis.Text = "Family Participation"
        '
        'MenuReports
        '
        Me.MenuReports.Name = "MenuReports"
        Me.MenuReports.Size = New System.Drawing.Size(68, 20)
        Me.MenuReports.Text = "Reports"
        '
        'RecHdrTableAdapter
        '
        Me.RecHdrTableAdapter.ClearBeforeFill = True
        '
        'RecLinesTableAdapter
        '
        Me.RecLinesTableAdapter.ClearBeforeFill = True
        '
        'RecitalTTableAdapter
        '
        Me.RecitalTTableAdapter.ClearBeforeFill = True
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 562.0R
        Me.ReSize1.InitialHostContainerWidth = 784.0R
        Me.ReSize1.Tag = Nothing
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(688, 532)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 27)
        Me.btnMainMenu.TabIndex = 1
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'ClassesBindingSource
        '
        Me.ClassesBindingSource.DataMember = "Classes"
        Me.ClassesBindingSource.DataSource = Me.DB_Recital
        '
        'ClassesTableAdapter
        '
        Me.ClassesTableAdapter.ClearBeforeFill = True
        '
        'RecitalTab
        '
        Appearance103.BackColor = System.Drawing.SystemColors.Control
        Me.RecitalTab.Appearance = Appearance103
        Me.RecitalTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.RecitalTab.Controls.Add(Me.UltraTabPageControl1)
        Me.RecitalTab.Controls.Add(Me.UltraTabPageControl2)
        Me.RecitalTab.Controls.Add(Me.UltraTabPageControl3)
        Me.RecitalTab.Controls.Add(Me.UltraTabPageControl4)
        Me.RecitalTab.Controls.Add(Me.UltraTabPageControl5)
        Me.RecitalTab.Controls.Add(Me.UltraTabPageControl6)
        Me.RecitalTab.Location = New System.Drawing.Point(0, 0)
        Me.RecitalTab.MaxVisibleTabRows = 1
        Me.RecitalTab.Name = "RecitalTab"
        Me.RecitalTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.RecitalTab.Size = New System.Drawing.Size(780, 523)
        Me.RecitalTab.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Excel
        Me.RecitalTab.TabIndex = 3
        Me.RecitalTab.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowSizeToFit
        Me.RecitalTab.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab1.Key = "Recitals"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Recitals"
        UltraTab2.Key = "Schedule"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Schedule"
        UltraTab3.Key = "Lighting"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Lighting && Set Change Notes"
        UltraTab4.Key = "Pictures"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Picture && Rehearsal Dates"
        UltraTab5.Key = "Analysis"
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "Family Participation Analysis"
        UltraTab6.Key = "Reports"
        UltraTab6.TabPage = Me.UltraTabPageControl6
        UltraTab6.Text = "Reports"
        Me.RecitalTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6})
        Me.RecitalTab.TabsPerRow = 6
        Me.RecitalTab.UseHotTracking = Infragistics.Win.DefaultableBoolean.[False]
        Me.RecitalTab.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(776, 496)
        '
        'Recital
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.RecitalMenu)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.RecitalTab)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Recital"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Recital"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.RecitalFrame.ResumeLayout(False)
        Me.RecitalFrame.PerformLayout()
        CType(Me.RecitalGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecHdrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Recital, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.ClassSortOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecLinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecitalTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Conflict, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.LightingGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.RehearsalInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RehearsalGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
        CType(Me.RecitalList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecitalGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.LabelFrame.ResumeLayout(False)
        Me.LabelFrame.PerformLayout()
        CType(Me.LabelColumn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelRow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.RecitalReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RecitalMenu.ResumeLayout(False)
        Me.RecitalMenu.PerformLayout()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecitalTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RecitalTab.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
