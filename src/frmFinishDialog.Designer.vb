<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinishDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFinishDialog))
        Me.chkDocument = New System.Windows.Forms.CheckBox
        Me.chkProduct = New System.Windows.Forms.CheckBox
        Me.grpDivider = New System.Windows.Forms.GroupBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.lblClickFinish = New System.Windows.Forms.Label
        Me.lblMessage1 = New System.Windows.Forms.Label
        Me.lblMessage = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'chkDocument
        '
        Me.chkDocument.AutoSize = True
        Me.chkDocument.Location = New System.Drawing.Point(104, 169)
        Me.chkDocument.Name = "chkDocument"
        Me.chkDocument.Size = New System.Drawing.Size(137, 17)
        Me.chkDocument.TabIndex = 17
        Me.chkDocument.Text = "Launch Documentation"
        Me.chkDocument.UseVisualStyleBackColor = True
        '
        'chkProduct
        '
        Me.chkProduct.AutoSize = True
        Me.chkProduct.Location = New System.Drawing.Point(104, 142)
        Me.chkProduct.Name = "chkProduct"
        Me.chkProduct.Size = New System.Drawing.Size(109, 17)
        Me.chkProduct.TabIndex = 16
        Me.chkProduct.Text = "Launch Freeware"
        Me.chkProduct.UseVisualStyleBackColor = True
        '
        'grpDivider
        '
        Me.grpDivider.Location = New System.Drawing.Point(-1, 333)
        Me.grpDivider.Name = "grpDivider"
        Me.grpDivider.Size = New System.Drawing.Size(517, 10)
        Me.grpDivider.TabIndex = 15
        Me.grpDivider.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(171, 362)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 23)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "&Finish"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Enabled = False
        Me.btnBack.Location = New System.Drawing.Point(275, 362)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(96, 23)
        Me.btnBack.TabIndex = 13
        Me.btnBack.Text = "&Back >"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.Location = New System.Drawing.Point(377, 362)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(96, 23)
        Me.btnNext.TabIndex = 12
        Me.btnNext.Text = "&Next >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'lblClickFinish
        '
        Me.lblClickFinish.AutoSize = True
        Me.lblClickFinish.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClickFinish.Location = New System.Drawing.Point(55, 259)
        Me.lblClickFinish.Name = "lblClickFinish"
        Me.lblClickFinish.Size = New System.Drawing.Size(149, 14)
        Me.lblClickFinish.TabIndex = 11
        Me.lblClickFinish.Text = "Click Finish to complete Setup"
        '
        'lblMessage1
        '
        Me.lblMessage1.AutoSize = True
        Me.lblMessage1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1.Location = New System.Drawing.Point(55, 93)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.Size = New System.Drawing.Size(277, 28)
        Me.lblMessage1.TabIndex = 10
        Me.lblMessage1.Text = "Setup can launch the Read Me file and 'Freeware Name'" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Choose the options you want below"
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(54, 40)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(317, 14)
        Me.lblMessage.TabIndex = 9
        Me.lblMessage.Text = "Setup has finished installing 'Freeware Name' on your computer."
        '
        'frmFinishDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 399)
        Me.Controls.Add(Me.chkDocument)
        Me.Controls.Add(Me.chkProduct)
        Me.Controls.Add(Me.grpDivider)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.lblClickFinish)
        Me.Controls.Add(Me.lblMessage1)
        Me.Controls.Add(Me.lblMessage)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmFinishDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Finish"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents chkDocument As System.Windows.Forms.CheckBox
    Private WithEvents chkProduct As System.Windows.Forms.CheckBox
    Private WithEvents grpDivider As System.Windows.Forms.GroupBox
    Private WithEvents btnClose As System.Windows.Forms.Button
    Private WithEvents btnBack As System.Windows.Forms.Button
    Private WithEvents btnNext As System.Windows.Forms.Button
    Private WithEvents lblClickFinish As System.Windows.Forms.Label
    Private WithEvents lblMessage1 As System.Windows.Forms.Label
    Private WithEvents lblMessage As System.Windows.Forms.Label
End Class
