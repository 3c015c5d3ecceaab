<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InfoPopup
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InfoPopup))
        Me.btnInfoClose = New System.Windows.Forms.Button
        Me.lblPopupContent = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnInfoClose
        '
        Me.btnInfoClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInfoClose.Location = New System.Drawing.Point(507, 112)
        Me.btnInfoClose.Name = "btnInfoClose"
        Me.btnInfoClose.Size = New System.Drawing.Size(75, 23)
        Me.btnInfoClose.TabIndex = 0
        Me.btnInfoClose.Text = "Close"
        Me.btnInfoClose.UseVisualStyleBackColor = True
        '
        'lblPopupContent
        '
        Me.lblPopupContent.AutoSize = True
        Me.lblPopupContent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPopupContent.Location = New System.Drawing.Point(12, 9)
        Me.lblPopupContent.MaximumSize = New System.Drawing.Size(600, 3000)
        Me.lblPopupContent.Name = "lblPopupContent"
        Me.lblPopupContent.Size = New System.Drawing.Size(98, 17)
        Me.lblPopupContent.TabIndex = 0
        Me.lblPopupContent.Text = "PopupContent"
        '
        'InfoPopup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ClientSize = New System.Drawing.Size(594, 145)
        Me.Controls.Add(Me.lblPopupContent)
        Me.Controls.Add(Me.btnInfoClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "InfoPopup"
        Me.Padding = New System.Windows.Forms.Padding(0, 0, 0, 40)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Additional Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnInfoClose As System.Windows.Forms.Button
    Friend WithEvents lblPopupContent As System.Windows.Forms.Label
End Class
