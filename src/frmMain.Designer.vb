<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.btnLinkGrabber = New System.Windows.Forms.Button()
        Me.btnImageGrabber = New System.Windows.Forms.Button()
        Me.webBrowse = New WebBrowser()
        Me.SuspendLayout()
        '
        'txtAddress
        '
        Me.txtAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddress.Location = New System.Drawing.Point(12, 14)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(493, 20)
        Me.txtAddress.TabIndex = 0
        '
        'btnGo
        '
        Me.btnGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGo.Location = New System.Drawing.Point(511, 12)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(40, 23)
        Me.btnGo.TabIndex = 1
        Me.btnGo.Text = "Go"
        '
        'btnLinkGrabber
        '
        Me.btnLinkGrabber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLinkGrabber.Location = New System.Drawing.Point(557, 12)
        Me.btnLinkGrabber.Name = "btnLinkGrabber"
        Me.btnLinkGrabber.Size = New System.Drawing.Size(85, 23)
        Me.btnLinkGrabber.TabIndex = 2
        Me.btnLinkGrabber.Text = "Link Grabber"
        '
        'btnImageGrabber
        '
        Me.btnImageGrabber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImageGrabber.Location = New System.Drawing.Point(648, 12)
        Me.btnImageGrabber.Name = "btnImageGrabber"
        Me.btnImageGrabber.Size = New System.Drawing.Size(90, 23)
        Me.btnImageGrabber.TabIndex = 3
        Me.btnImageGrabber.Text = "Image Grabber"
        '
        'webBrowse
        '
        Me.webBrowse.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.webBrowse.Location = New System.Drawing.Point(12, 41)
        Me.webBrowse.Name = "webBrowse"
        Me.webBrowse.Size = New System.Drawing.Size(726, 476)
        Me.webBrowse.TabIndex = 4
        '
        'frmMain
        '
        Me.AcceptButton = Me.btnGo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 529)
        Me.Controls.Add(Me.webBrowse)
        Me.Controls.Add(Me.btnImageGrabber)
        Me.Controls.Add(Me.btnLinkGrabber)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.txtAddress)
        Me.Name = "frmMain"
        Me.Text = "Browser"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents btnLinkGrabber As System.Windows.Forms.Button
    Friend WithEvents btnImageGrabber As System.Windows.Forms.Button
    Friend WithEvents webBrowse As WebBrowser
End Class
