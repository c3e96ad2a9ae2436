<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDebug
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
        Me.txtTemps = New System.Windows.Forms.TextBox
        Me.btnShow = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtTemps
        '
        Me.txtTemps.Location = New System.Drawing.Point(20, 17)
        Me.txtTemps.Multiline = True
        Me.txtTemps.Name = "txtTemps"
        Me.txtTemps.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTemps.Size = New System.Drawing.Size(160, 133)
        Me.txtTemps.TabIndex = 0
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(20, 157)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(160, 23)
        Me.btnShow.TabIndex = 1
        Me.btnShow.Text = "Show Temperatures"
        '
        'frmDebug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(204, 202)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.txtTemps)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmDebug"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Debug Example"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTemps As System.Windows.Forms.TextBox
    Friend WithEvents btnShow As System.Windows.Forms.Button

End Class
