<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.btnFalse = New System.Windows.Forms.Button()
        Me.btnTrue = New System.Windows.Forms.Button()
        Me.lblStatement = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnFalse
        '
        Me.btnFalse.Location = New System.Drawing.Point(37, 186)
        Me.btnFalse.Name = "btnFalse"
        Me.btnFalse.Size = New System.Drawing.Size(222, 30)
        Me.btnFalse.TabIndex = 0
        Me.btnFalse.Text = "False"
        Me.btnFalse.UseVisualStyleBackColor = True
        '
        'btnTrue
        '
        Me.btnTrue.Location = New System.Drawing.Point(37, 139)
        Me.btnTrue.Name = "btnTrue"
        Me.btnTrue.Size = New System.Drawing.Size(222, 30)
        Me.btnTrue.TabIndex = 1
        Me.btnTrue.Text = "True"
        Me.btnTrue.UseVisualStyleBackColor = True
        '
        'lblStatement
        '
        Me.lblStatement.Location = New System.Drawing.Point(34, 77)
        Me.lblStatement.Name = "lblStatement"
        Me.lblStatement.Size = New System.Drawing.Size(225, 43)
        Me.lblStatement.TabIndex = 2
        Me.lblStatement.Text = "The only 2 animals that can see behind themselves without turning their heads are " &
    "the Rabbit and the Parrot. "
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(72, 33)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(145, 25)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "Animal Quiz!!!"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblStatement)
        Me.Controls.Add(Me.btnTrue)
        Me.Controls.Add(Me.btnFalse)
        Me.Name = "frmMain"
        Me.Text = "Interface 2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnFalse As Button
    Friend WithEvents btnTrue As Button
    Friend WithEvents lblStatement As Label
    Friend WithEvents lblTitle As Label
End Class
