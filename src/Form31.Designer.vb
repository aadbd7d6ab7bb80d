<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form31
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
        Me.Label9 = New System.Windows.Forms.Label()
        Me.satirno = New System.Windows.Forms.Label()
        Me.nerden = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(12, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(396, 23)
        Me.Label9.TabIndex = 0
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'satirno
        '
        Me.satirno.AutoSize = True
        Me.satirno.Location = New System.Drawing.Point(12, 41)
        Me.satirno.Name = "satirno"
        Me.satirno.Size = New System.Drawing.Size(45, 13)
        Me.satirno.TabIndex = 1
        Me.satirno.Text = "satirno"
        Me.satirno.Visible = False
        '
        'nerden
        '
        Me.nerden.AutoSize = True
        Me.nerden.Location = New System.Drawing.Point(100, 41)
        Me.nerden.Name = "nerden"
        Me.nerden.Size = New System.Drawing.Size(39, 13)
        Me.nerden.TabIndex = 2
        Me.nerden.Text = "nerden"
        Me.nerden.Visible = False
        '
        'Form31
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(420, 41)
        Me.Controls.Add(Me.nerden)
        Me.Controls.Add(Me.satirno)
        Me.Controls.Add(Me.Label9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form31"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form31"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents satirno As System.Windows.Forms.Label
    Friend WithEvents nerden As System.Windows.Forms.Label
End Class
