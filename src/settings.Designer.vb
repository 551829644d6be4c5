<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.showtopmost = New System.Windows.Forms.CheckBox()
        Me.saveprompt = New System.Windows.Forms.CheckBox()
        Me.autocopy = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.imgtrans = New System.Windows.Forms.CheckBox()
        Me.imgbg = New BlackBoard.ColorBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.canvasbg = New BlackBoard.ColorBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(136, 184)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "確定"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.showtopmost)
        Me.GroupBox1.Controls.Add(Me.saveprompt)
        Me.GroupBox1.Controls.Add(Me.autocopy)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(270, 95)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "應用程式"
        '
        'showtopmost
        '
        Me.showtopmost.AutoSize = True
        Me.showtopmost.Location = New System.Drawing.Point(6, 65)
        Me.showtopmost.Name = "showtopmost"
        Me.showtopmost.Size = New System.Drawing.Size(99, 16)
        Me.showtopmost.TabIndex = 2
        Me.showtopmost.Text = "最上層顯示(&T)"
        Me.showtopmost.UseVisualStyleBackColor = True
        '
        'saveprompt
        '
        Me.saveprompt.AutoSize = True
        Me.saveprompt.Location = New System.Drawing.Point(6, 43)
        Me.saveprompt.Name = "saveprompt"
        Me.saveprompt.Size = New System.Drawing.Size(146, 16)
        Me.saveprompt.TabIndex = 1
        Me.saveprompt.Text = "關閉前提示儲存圖像(&S)"
        Me.saveprompt.UseVisualStyleBackColor = True
        '
        'autocopy
        '
        Me.autocopy.AutoSize = True
        Me.autocopy.Location = New System.Drawing.Point(6, 21)
        Me.autocopy.Name = "autocopy"
        Me.autocopy.Size = New System.Drawing.Size(160, 16)
        Me.autocopy.TabIndex = 0
        Me.autocopy.Text = "自動複製圖像至剪貼簿(&C)"
        Me.autocopy.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.imgtrans)
        Me.GroupBox2.Controls.Add(Me.imgbg)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.canvasbg)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 113)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(270, 65)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "繪圖"
        '
        'imgtrans
        '
        Me.imgtrans.AutoSize = True
        Me.imgtrans.Location = New System.Drawing.Point(188, 38)
        Me.imgtrans.Name = "imgtrans"
        Me.imgtrans.Size = New System.Drawing.Size(48, 16)
        Me.imgtrans.TabIndex = 4
        Me.imgtrans.Text = "透明"
        Me.imgtrans.UseVisualStyleBackColor = True
        '
        'imgbg
        '
        Me.imgbg.BackColor = System.Drawing.Color.White
        Me.imgbg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgbg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgbg.Location = New System.Drawing.Point(164, 39)
        Me.imgbg.Name = "imgbg"
        Me.imgbg.Size = New System.Drawing.Size(18, 12)
        Me.imgbg.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "圖片儲存時使用的背景色彩:"
        '
        'canvasbg
        '
        Me.canvasbg.BackColor = System.Drawing.Color.White
        Me.canvasbg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.canvasbg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.canvasbg.Location = New System.Drawing.Point(92, 18)
        Me.canvasbg.Name = "canvasbg"
        Me.canvasbg.Size = New System.Drawing.Size(18, 12)
        Me.canvasbg.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "畫板背景色彩:"
        '
        'settings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(294, 222)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "settings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Blackboard 選項"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents autocopy As System.Windows.Forms.CheckBox
    Friend WithEvents saveprompt As System.Windows.Forms.CheckBox
    Friend WithEvents showtopmost As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents canvasbg As BlackBoard.ColorBox
    Friend WithEvents imgtrans As System.Windows.Forms.CheckBox
    Friend WithEvents imgbg As BlackBoard.ColorBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
