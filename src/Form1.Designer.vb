<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.tx_sql = New System.Windows.Forms.TextBox()
        Me.tx_loadsetup = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'tx_sql
        '
        Me.tx_sql.Location = New System.Drawing.Point(12, 12)
        Me.tx_sql.Name = "tx_sql"
        Me.tx_sql.Size = New System.Drawing.Size(360, 20)
        Me.tx_sql.TabIndex = 0
        '
        'tx_loadsetup
        '
        Me.tx_loadsetup.Location = New System.Drawing.Point(12, 38)
        Me.tx_loadsetup.Name = "tx_loadsetup"
        Me.tx_loadsetup.Size = New System.Drawing.Size(360, 20)
        Me.tx_loadsetup.TabIndex = 1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 70)
        Me.Controls.Add(Me.tx_loadsetup)
        Me.Controls.Add(Me.tx_sql)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tx_sql As System.Windows.Forms.TextBox
    Friend WithEvents tx_loadsetup As System.Windows.Forms.TextBox
End Class
