Partial Friend Class PMACSintload
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        '
        '_Switch12_5
        '
        Me._Switch12_5.Name = "_Switch12_5"
        Me._Switch12_5.Size = New System.Drawing.Size(17, 17)
        Me._Switch12_5.TabIndex = 266
        '
        '_Line7_2
        '
        Me._Line7_2.BackColor = System.Drawing.Color.Red
        Me.Line7.SetIndex(Me._Line7_2, CType(2, Short))
        Me._Line7_2.Location = New System.Drawing.Point(224, 352)
        Me._Line7_2.Name = "_Line7_2"
        Me._Line7_2.Size = New System.Drawing.Size(80, 1)
        Me._Line7_2.TabIndex = 267
        '
        '_Line14_2
        '
        Me._Line14_2.BackColor = System.Drawing.Color.Red
        Me.Line14.SetIndex(Me._Line14_2, CType(2, Short))
        Me._Line14_2.Location = New System.Drawing.Point(120, 352)
        Me._Line14_2.Name = "_Line14_2"
        Me._Line14_2.Size = New System.Drawing.Size(32, 1)
        Me._Line14_2.TabIndex = 268
        '
        '_Line20_2
        '
        Me._Line20_2.BackColor = System.Drawing.Color.Red
        Me.Line20.SetIndex(Me._Line20_2, CType(2, Short))
        Me._Line20_2.Location = New System.Drawing.Point(320, 352)
        Me._Line20_2.Name = "_Line20_2"
        Me._Line20_2.Size = New System.Drawing.Size(80, 1)
        Me._Line20_2.TabIndex = 269
        '
        '_IntLoad12Switch_4
        '
        Me._IntLoad12Switch_4.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_4.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_4.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_4, CType(4, Short))
        Me._IntLoad12Switch_4.Location = New System.Drawing.Point(208, 256)
        Me._IntLoad12Switch_4.Name = "_IntLoad12Switch_4"
        Me._IntLoad12Switch_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_4.Size = New System.Drawing.Size(193, 20)
        Me._IntLoad12Switch_4.TabIndex = 20
        Me._IntLoad12Switch_4.Text = "Load 7  12V Switch"
        '
        '_IntLoad12Switch_5
        '
        Me._IntLoad12Switch_5.BackColor = System.Drawing.Color.Transparent
        Me._IntLoad12Switch_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._IntLoad12Switch_5.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._IntLoad12Switch_5.ForeColor = System.Drawing.Color.Yellow
        Me.IntLoad12Switch.SetIndex(Me._IntLoad12Switch_5, CType(5, Short))
        Me._IntLoad12Switch_5.Location = New System.Drawing.Point(208, 312)
        Me._IntLoad12Switch_5.Name = "_IntLoad12Switch_5"
        Me._IntLoad12Switch_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IntLoad12Switch_5.Size = New System.Drawing.Size(193, 20)
        Me._IntLoad12Switch_5.TabIndex = 19
        Me._IntLoad12Switch_5.Text = "Load 8  12V Switch"
        '
        'MainMenu2
        '
        Me.MainMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.mnuExit})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuIntLoad5, Me.mnuIntLoad12, Me.mnuIntLoad48, Me.mnuAlarm})
        Me.MenuItem1.Text = "Open"
        '
        'mnuIntLoad5
        '
        Me.mnuIntLoad5.Index = 0
        Me.mnuIntLoad5.Text = "5V Internal Loads"
        '
        'mnuIntLoad12
        '
        Me.mnuIntLoad12.Index = 1
        Me.mnuIntLoad12.Text = "12V Internal Loads"
        '
        'mnuIntLoad48
        '
        Me.mnuIntLoad48.Index = 2
        Me.mnuIntLoad48.Text = "48V Internal Loads"
        '
        'mnuAlarm
        '
        Me.mnuAlarm.Index = 3
        Me.mnuAlarm.Text = "Operations Log"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 1
        Me.mnuExit.Text = "Exit"
        '
        'DateTime
        '
        Me.DateTime.BackColor = System.Drawing.Color.Transparent
        Me.DateTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.DateTime.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.ForeColor = System.Drawing.Color.Yellow
        Me.DateTime.Location = New System.Drawing.Point(8, 8)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTime.Size = New System.Drawing.Size(480, 24)
        Me.DateTime.TabIndex = 174
        Me.DateTime.Text = "Date"
        Me.DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PMACSintload
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1284, 981)
        Me.Controls.Add(Me.DateTime)
        Me.Controls.Add(Me.UnassignedChannel)
        Me.Controls.Add(Me.ObservControlSubsys)
        Me.Controls.Add(Me.DataCommSubsys)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Menu = Me.MainMenu2
        Me.Name = "PMACSintload"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "PMACS Internal Load"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UnassignedChannel.ResumeLayout(False)
        Me._IntLoad48Config_2.ResumeLayout(False)
        Me._IntLoad5Config_0.ResumeLayout(False)
        Me._IntLoad48_2.ResumeLayout(False)
        Me._IntLoad5_0.ResumeLayout(False)
        Me.ObservControlSubsys.ResumeLayout(False)
        Me._IntLoad5Config_1.ResumeLayout(False)
        Me._IntLoad5_1.ResumeLayout(False)
        Me.DataCommSubsys.ResumeLayout(False)
        Me._IntLoad12_6.ResumeLayout(False)
        Me._IntLoad12Config_6.ResumeLayout(False)
        Me._IntLoad48Config_6.ResumeLayout(False)
        Me._IntLoad48_6.ResumeLayout(False)
        Me._IntLoad48Config_5.ResumeLayout(False)
        Me._IntLoad48Config_4.ResumeLayout(False)
        Me._IntLoad48Config_3.ResumeLayout(False)
        Me._IntLoad48Config_1.ResumeLayout(False)
        Me._IntLoad12Config_5.ResumeLayout(False)
        Me._IntLoad12Config_4.ResumeLayout(False)
        Me._IntLoad12Config_3.ResumeLayout(False)
        Me._IntLoad12Config_2.ResumeLayout(False)
        Me._IntLoad12Config_1.ResumeLayout(False)
        Me._IntLoad48Config_0.ResumeLayout(False)
        Me._IntLoad12Config_0.ResumeLayout(False)
        Me._IntLoad48_0.ResumeLayout(False)
        Me._IntLoad48_1.ResumeLayout(False)
        Me._IntLoad48_3.ResumeLayout(False)
        Me._IntLoad48_4.ResumeLayout(False)
        Me._IntLoad48_5.ResumeLayout(False)
        Me._IntLoad12_3.ResumeLayout(False)
        Me._IntLoad12_2.ResumeLayout(False)
        Me._IntLoad12_1.ResumeLayout(False)
        Me._IntLoad12_0.ResumeLayout(False)
        Me._IntLoad12_4.ResumeLayout(False)
        Me._IntLoad12_5.ResumeLayout(False)
        CType(Me.I12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Int12ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Int48ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Int5ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12Close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12Config, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12Send, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12Switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12SwitchClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad12SwitchOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Config, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Send, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48Switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48SwitchClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad48SwitchOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5Close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5Config, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5ILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5Send, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5Switch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5SwitchClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntLoad5SwitchOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelIntLoad12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelIntLoad48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelIntLoad5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadID12Int, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadID48Int, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadID5Int, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Load_12IntI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Load_48IntI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Load_5IntI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Switch12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Switch48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Switch5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vBus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


#End Region

End Class
