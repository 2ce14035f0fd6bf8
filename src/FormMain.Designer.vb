<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FlowLayoutPanelLang = New System.Windows.Forms.FlowLayoutPanel()
        Me.LinkLabelForum = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'FlowLayoutPanelLang
        '
        Me.FlowLayoutPanelLang.AutoSize = True
        Me.FlowLayoutPanelLang.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanelLang.Location = New System.Drawing.Point(12, 12)
        Me.FlowLayoutPanelLang.Name = "FlowLayoutPanelLang"
        Me.FlowLayoutPanelLang.Size = New System.Drawing.Size(0, 0)
        Me.FlowLayoutPanelLang.TabIndex = 0
        '
        'LinkLabelForum
        '
        Me.LinkLabelForum.AutoSize = True
        Me.LinkLabelForum.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabelForum.Location = New System.Drawing.Point(12, 370)
        Me.LinkLabelForum.Name = "LinkLabelForum"
        Me.LinkLabelForum.Size = New System.Drawing.Size(36, 13)
        Me.LinkLabelForum.TabIndex = 1
        Me.LinkLabelForum.TabStop = True
        Me.LinkLabelForum.Text = "Forum"
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.LinkLabelForum)
        Me.Controls.Add(Me.FlowLayoutPanelLang)
        Me.Name = "FormMain"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanelLang As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LinkLabelForum As System.Windows.Forms.LinkLabel
End Class
