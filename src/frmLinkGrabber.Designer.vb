<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLinkGrabber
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
        Me.lstLinks = New System.Windows.Forms.ListBox()
        Me.btnGrabLinks = New System.Windows.Forms.Button()
        Me.lblLinkCount = New System.Windows.Forms.Label()
        Me.rbText = New System.Windows.Forms.RadioButton()
        Me.rbAddress = New System.Windows.Forms.RadioButton()
        Me.chkClear = New System.Windows.Forms.CheckBox()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.chkSelectionOnly = New System.Windows.Forms.CheckBox()
        Me.chkParse = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'lstLinks
        '
        Me.lstLinks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstLinks.FormattingEnabled = True
        Me.lstLinks.Location = New System.Drawing.Point(12, 15)
        Me.lstLinks.Name = "lstLinks"
        Me.lstLinks.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstLinks.Size = New System.Drawing.Size(691, 199)
        Me.lstLinks.TabIndex = 0
        '
        'btnGrabLinks
        '
        Me.btnGrabLinks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGrabLinks.Location = New System.Drawing.Point(12, 220)
        Me.btnGrabLinks.Name = "btnGrabLinks"
        Me.btnGrabLinks.Size = New System.Drawing.Size(75, 23)
        Me.btnGrabLinks.TabIndex = 2
        Me.btnGrabLinks.Text = "Grab Links"
        '
        'lblLinkCount
        '
        Me.lblLinkCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblLinkCount.AutoSize = True
        Me.lblLinkCount.BackColor = System.Drawing.Color.Transparent
        Me.lblLinkCount.Location = New System.Drawing.Point(11, 2)
        Me.lblLinkCount.Name = "lblLinkCount"
        Me.lblLinkCount.Size = New System.Drawing.Size(61, 13)
        Me.lblLinkCount.TabIndex = 4
        Me.lblLinkCount.Text = "Link Count:"
        '
        'rbText
        '
        Me.rbText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rbText.AutoSize = True
        Me.rbText.Location = New System.Drawing.Point(603, 223)
        Me.rbText.Name = "rbText"
        Me.rbText.Size = New System.Drawing.Size(104, 17)
        Me.rbText.TabIndex = 5
        Me.rbText.Text = "Grab Links 'Text'"
        '
        'rbAddress
        '
        Me.rbAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rbAddress.AutoSize = True
        Me.rbAddress.Checked = True
        Me.rbAddress.Location = New System.Drawing.Point(480, 223)
        Me.rbAddress.Name = "rbAddress"
        Me.rbAddress.Size = New System.Drawing.Size(121, 17)
        Me.rbAddress.TabIndex = 6
        Me.rbAddress.TabStop = True
        Me.rbAddress.Text = "Grab Links 'Address'"
        '
        'chkClear
        '
        Me.chkClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkClear.AutoSize = True
        Me.chkClear.Checked = True
        Me.chkClear.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClear.Location = New System.Drawing.Point(93, 224)
        Me.chkClear.Name = "chkClear"
        Me.chkClear.Size = New System.Drawing.Size(110, 17)
        Me.chkClear.TabIndex = 7
        Me.chkClear.Text = "Clear List on Grab"
        '
        'btnCopy
        '
        Me.btnCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCopy.Location = New System.Drawing.Point(296, 220)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(68, 23)
        Me.btnCopy.TabIndex = 8
        Me.btnCopy.Text = "Clipboard Copy"
        '
        'chkSelectionOnly
        '
        Me.chkSelectionOnly.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSelectionOnly.AutoSize = True
        Me.chkSelectionOnly.Checked = True
        Me.chkSelectionOnly.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSelectionOnly.Location = New System.Drawing.Point(370, 224)
        Me.chkSelectionOnly.Name = "chkSelectionOnly"
        Me.chkSelectionOnly.Size = New System.Drawing.Size(94, 17)
        Me.chkSelectionOnly.TabIndex = 12
        Me.chkSelectionOnly.Text = "Selection Only"
        '
        'chkParse
        '
        Me.chkParse.AutoSize = True
        Me.chkParse.Checked = True
        Me.chkParse.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkParse.Location = New System.Drawing.Point(209, 223)
        Me.chkParse.Name = "chkParse"
        Me.chkParse.Size = New System.Drawing.Size(81, 17)
        Me.chkParse.TabIndex = 13
        Me.chkParse.Text = "Parse Links"
        Me.chkParse.UseVisualStyleBackColor = True
        '
        'frmLinkGrabber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(715, 249)
        Me.Controls.Add(Me.chkParse)
        Me.Controls.Add(Me.chkSelectionOnly)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.chkClear)
        Me.Controls.Add(Me.rbAddress)
        Me.Controls.Add(Me.rbText)
        Me.Controls.Add(Me.lblLinkCount)
        Me.Controls.Add(Me.btnGrabLinks)
        Me.Controls.Add(Me.lstLinks)
        Me.Name = "frmLinkGrabber"
        Me.Text = "linkGrabber"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstLinks As System.Windows.Forms.ListBox
    Friend WithEvents btnGrabLinks As System.Windows.Forms.Button
    Friend WithEvents lblLinkCount As System.Windows.Forms.Label
    Friend WithEvents rbText As System.Windows.Forms.RadioButton
    Friend WithEvents rbAddress As System.Windows.Forms.RadioButton
    Friend WithEvents chkClear As System.Windows.Forms.CheckBox
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents chkSelectionOnly As System.Windows.Forms.CheckBox
    Friend WithEvents chkParse As System.Windows.Forms.CheckBox
End Class
