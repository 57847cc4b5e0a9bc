<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImageGrabber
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
        Me.btnGrabImages = New System.Windows.Forms.Button
        Me.lstImages = New System.Windows.Forms.ListBox
        Me.lblImageCount = New System.Windows.Forms.Label
        Me.btnDownload = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnGrabImages
        '
        Me.btnGrabImages.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGrabImages.Location = New System.Drawing.Point(12, 113)
        Me.btnGrabImages.Name = "btnGrabImages"
        Me.btnGrabImages.Size = New System.Drawing.Size(75, 23)
        Me.btnGrabImages.TabIndex = 0
        Me.btnGrabImages.Text = "Grab Images"
        '
        'lstImages
        '
        Me.lstImages.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstImages.FormattingEnabled = True
        Me.lstImages.HorizontalScrollbar = True
        Me.lstImages.Location = New System.Drawing.Point(12, 12)
        Me.lstImages.Name = "lstImages"
        Me.lstImages.Size = New System.Drawing.Size(619, 95)
        Me.lstImages.TabIndex = 1
        '
        'lblImageCount
        '
        Me.lblImageCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblImageCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImageCount.Location = New System.Drawing.Point(344, 117)
        Me.lblImageCount.Name = "lblImageCount"
        Me.lblImageCount.Size = New System.Drawing.Size(186, 16)
        Me.lblImageCount.TabIndex = 2
        Me.lblImageCount.Text = "Image Count:"
        '
        'btnDownload
        '
        Me.btnDownload.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDownload.Location = New System.Drawing.Point(119, 114)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(75, 23)
        Me.btnDownload.TabIndex = 3
        Me.btnDownload.Text = "Download"
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClear.Location = New System.Drawing.Point(219, 114)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "Clear List"
        '
        'frmImageGrabber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 149)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.lblImageCount)
        Me.Controls.Add(Me.lstImages)
        Me.Controls.Add(Me.btnGrabImages)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmImageGrabber"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Image Grabber Tool"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnGrabImages As System.Windows.Forms.Button
    Friend WithEvents lstImages As System.Windows.Forms.ListBox
    Friend WithEvents lblImageCount As System.Windows.Forms.Label
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
End Class
