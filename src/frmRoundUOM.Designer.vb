<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRoundUOM
    Inherits NORVORA.myBaseForm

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
        Me.ogRounding = New NORVORA.myOptionGroup
        Me.obFloor = New NORVORA.myOptionButton
        Me.obLogical = New NORVORA.myOptionButton
        Me.obCeiling = New NORVORA.myOptionButton
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblDescription = New NORVORA.myLabel
        Me.lblCode = New NORVORA.myLabel
        Me.ogUOM = New NORVORA.myOptionGroup
        Me.obLevel1 = New NORVORA.myOptionButton
        Me.obLevel2 = New NORVORA.myOptionButton
        Me.obLevel3 = New NORVORA.myOptionButton
        Me.obLevel4 = New NORVORA.myOptionButton
        Me.lblText1 = New NORVORA.myLabel
        Me.lblText2 = New NORVORA.myLabel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.btnCancel = New NORVORA.myCommonButton
        Me.btnDone = New NORVORA.myCommonButton
        Me.ogRounding.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ogUOM.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ogRounding
        '
        Me.ogRounding.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ogRounding.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ogRounding.BorderBoxText = "Rounding"
        Me.ogRounding.BorderStyle = NORVORA.myOptionGroup.enuOptionGroupBorderStyle.RectangleBorder
        Me.ogRounding.Controls.Add(Me.obFloor)
        Me.ogRounding.Controls.Add(Me.obLogical)
        Me.ogRounding.Controls.Add(Me.obCeiling)
        Me.ogRounding.FlowDirection = System.Windows.Forms.FlowDirection.LeftToRight
        Me.ogRounding.Location = New System.Drawing.Point(296, 83)
        Me.ogRounding.Name = "ogRounding"
        Me.ogRounding.OptionButtons.Add(Me.obFloor)
        Me.ogRounding.OptionButtons.Add(Me.obLogical)
        Me.ogRounding.OptionButtons.Add(Me.obCeiling)
        Me.ogRounding.Padding = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.ogRounding.Size = New System.Drawing.Size(216, 42)
        Me.ogRounding.TabIndex = 0
        Me.ogRounding.Text = "3"
        '
        'obFloor
        '
        Me.obFloor.Location = New System.Drawing.Point(3, 15)
        Me.obFloor.Name = "obFloor"
        Me.obFloor.OptionValue = 1
        Me.obFloor.Size = New System.Drawing.Size(70, 24)
        Me.obFloor.TabIndex = 0
        Me.obFloor.Text = "&Floor"
        Me.obFloor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'obLogical
        '
        Me.obLogical.Location = New System.Drawing.Point(73, 15)
        Me.obLogical.Name = "obLogical"
        Me.obLogical.OptionValue = 2
        Me.obLogical.Size = New System.Drawing.Size(70, 24)
        Me.obLogical.TabIndex = 1
        Me.obLogical.Text = "&Logical"
        Me.obLogical.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'obCeiling
        '
        Me.obCeiling.Location = New System.Drawing.Point(143, 15)
        Me.obCeiling.Name = "obCeiling"
        Me.obCeiling.OptionValue = 3
        Me.obCeiling.Size = New System.Drawing.Size(70, 24)
        Me.obCeiling.TabIndex = 2
        Me.obCeiling.TabStop = True
        Me.obCeiling.Text = "&Ceiling"
        Me.obCeiling.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblCode, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ogUOM, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblText1, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblText2, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDescription, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ogRounding, 1, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(535, 286)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblDescription.Location = New System.Drawing.Point(23, 56)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(115, 24)
        Me.lblDescription.TabIndex = 2
        Me.lblDescription.Text = "Description"
        '
        'lblCode
        '
        Me.lblCode.AutoSize = True
        Me.lblCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblCode.Location = New System.Drawing.Point(23, 32)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(489, 24)
        Me.lblCode.TabIndex = 1
        Me.lblCode.Text = "Code"
        '
        'ogUOM
        '
        Me.ogUOM.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ogUOM.Controls.Add(Me.obLevel1)
        Me.ogUOM.Controls.Add(Me.obLevel2)
        Me.ogUOM.Controls.Add(Me.obLevel3)
        Me.ogUOM.Controls.Add(Me.obLevel4)
        Me.ogUOM.FlowDirection = System.Windows.Forms.FlowDirection.LeftToRight
        Me.ogUOM.Location = New System.Drawing.Point(23, 155)
        Me.ogUOM.Name = "ogUOM"
        Me.ogUOM.OptionButtons.Add(Me.obLevel1)
        Me.ogUOM.OptionButtons.Add(Me.obLevel2)
        Me.ogUOM.OptionButtons.Add(Me.obLevel3)
        Me.ogUOM.OptionButtons.Add(Me.obLevel4)
        Me.ogUOM.Size = New System.Drawing.Size(422, 40)
        Me.ogUOM.TabIndex = 3
        Me.ogUOM.Text = "1"
        '
        'obLevel1
        '
        Me.obLevel1.Location = New System.Drawing.Point(3, 3)
        Me.obLevel1.Name = "obLevel1"
        Me.obLevel1.OptionValue = 1
        Me.obLevel1.Size = New System.Drawing.Size(104, 24)
        Me.obLevel1.TabIndex = 0
        Me.obLevel1.TabStop = True
        Me.obLevel1.Text = "Option 1"
        Me.obLevel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'obLevel2
        '
        Me.obLevel2.Location = New System.Drawing.Point(107, 3)
        Me.obLevel2.Name = "obLevel2"
        Me.obLevel2.OptionValue = 2
        Me.obLevel2.Size = New System.Drawing.Size(104, 24)
        Me.obLevel2.TabIndex = 1
        Me.obLevel2.Text = "Option 2"
        Me.obLevel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'obLevel3
        '
        Me.obLevel3.Location = New System.Drawing.Point(211, 3)
        Me.obLevel3.Name = "obLevel3"
        Me.obLevel3.OptionValue = 3
        Me.obLevel3.Size = New System.Drawing.Size(104, 24)
        Me.obLevel3.TabIndex = 2
        Me.obLevel3.Text = "Option 3"
        Me.obLevel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'obLevel4
        '
        Me.obLevel4.Location = New System.Drawing.Point(315, 3)
        Me.obLevel4.Name = "obLevel4"
        Me.obLevel4.OptionValue = 4
        Me.obLevel4.Size = New System.Drawing.Size(104, 24)
        Me.obLevel4.TabIndex = 3
        Me.obLevel4.Text = "Option 4"
        Me.obLevel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblText1
        '
        Me.lblText1.AutoSize = True
        Me.lblText1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblText1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText1.Location = New System.Drawing.Point(23, 128)
        Me.lblText1.Name = "lblText1"
        Me.lblText1.Size = New System.Drawing.Size(489, 24)
        Me.lblText1.TabIndex = 4
        Me.lblText1.Text = "lblText1"
        '
        'lblText2
        '
        Me.lblText2.AutoSize = True
        Me.lblText2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText2.Location = New System.Drawing.Point(23, 198)
        Me.lblText2.Name = "lblText2"
        Me.lblText2.Size = New System.Drawing.Size(489, 24)
        Me.lblText2.TabIndex = 5
        Me.lblText2.Text = "lblText2"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 3)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.Controls.Add(Me.btnCancel, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnDone, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 254)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(535, 32)
        Me.TableLayoutPanel2.TabIndex = 6
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.AutoSize = True
        Me.btnCancel.CommonButtonText = NORVORA.myCommonButton.enumCommonButtons.btnCancel
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(457, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDone.AutoSize = True
        Me.btnDone.CommonButtonText = NORVORA.myCommonButton.enumCommonButtons.btnDone
        Me.btnDone.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnDone.Location = New System.Drawing.Point(376, 3)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(75, 25)
        Me.btnDone.TabIndex = 0
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'frmRoundUOM
        '
        Me.AcceptButton = Me.btnDone
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(535, 286)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmRoundUOM"
        Me.SecurityLevel = NORVORA.myBaseForm.enumFormSecurityLevel.ReadOnly
        Me.Text = "Round UOM"
        Me.UserLevel = NORVORA.User.UserLevelFlag.ReadOnly
        Me.ogRounding.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ogUOM.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ogRounding As NORVORA.myOptionGroup
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblDescription As NORVORA.myLabel
    Friend WithEvents lblCode As NORVORA.myLabel
    Friend WithEvents ogUOM As NORVORA.myOptionGroup
    Friend WithEvents obLevel1 As NORVORA.myOptionButton
    Friend WithEvents obLevel2 As NORVORA.myOptionButton
    Friend WithEvents obLevel3 As NORVORA.myOptionButton
    Friend WithEvents obLevel4 As NORVORA.myOptionButton
    Friend WithEvents lblText1 As NORVORA.myLabel
    Friend WithEvents lblText2 As NORVORA.myLabel
    Friend WithEvents obFloor As NORVORA.myOptionButton
    Friend WithEvents obLogical As NORVORA.myOptionButton
    Friend WithEvents obCeiling As NORVORA.myOptionButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCancel As NORVORA.myCommonButton
    Friend WithEvents btnDone As NORVORA.myCommonButton
End Class
