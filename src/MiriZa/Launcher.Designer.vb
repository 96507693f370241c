Namespace MiriZa
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Launcher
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
        Me.components = New System.ComponentModel.Container
        Me.lbl_logos = New System.Windows.Forms.Label
        Me.lbl_setup_new = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lbl_logos
        '
        Me.lbl_logos.AutoSize = True
        Me.lbl_logos.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_logos.Location = New System.Drawing.Point(12, 9)
        Me.lbl_logos.Name = "lbl_logos"
        Me.lbl_logos.Size = New System.Drawing.Size(196, 55)
        Me.lbl_logos.TabIndex = 0
        Me.lbl_logos.Text = "Dramevia"
        '
        'lbl_setup_new
        '
        Me.lbl_setup_new.AutoSize = True
        Me.lbl_setup_new.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbl_setup_new.Location = New System.Drawing.Point(17, 80)
        Me.lbl_setup_new.Name = "lbl_setup_new"
        Me.lbl_setup_new.Size = New System.Drawing.Size(0, 24)
        Me.lbl_setup_new.TabIndex = 1
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'Launcher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.lbl_setup_new)
        Me.Controls.Add(Me.lbl_logos)
        Me.Name = "Launcher"
        Me.Text = "Launcher"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_logos As System.Windows.Forms.Label
    Friend WithEvents lbl_setup_new As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
End Namespace
