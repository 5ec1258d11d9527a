<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Submit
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtJobNumber = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtEmpNumber = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtJobRev = New System.Windows.Forms.TextBox()
        Me.BtnSubmit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 29)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Job Number:"
        '
        'TxtJobNumber
        '
        Me.TxtJobNumber.Location = New System.Drawing.Point(17, 45)
        Me.TxtJobNumber.Name = "TxtJobNumber"
        Me.TxtJobNumber.Size = New System.Drawing.Size(241, 20)
        Me.TxtJobNumber.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 29)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Employee Number:"
        '
        'TxtEmpNumber
        '
        Me.TxtEmpNumber.Location = New System.Drawing.Point(17, 100)
        Me.TxtEmpNumber.Name = "TxtEmpNumber"
        Me.TxtEmpNumber.Size = New System.Drawing.Size(241, 20)
        Me.TxtEmpNumber.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 29)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Job Revision:"
        '
        'TxtJobRev
        '
        Me.TxtJobRev.Location = New System.Drawing.Point(17, 155)
        Me.TxtJobRev.Name = "TxtJobRev"
        Me.TxtJobRev.Size = New System.Drawing.Size(67, 20)
        Me.TxtJobRev.TabIndex = 2
        '
        'BtnSubmit
        '
        Me.BtnSubmit.Location = New System.Drawing.Point(17, 181)
        Me.BtnSubmit.Name = "BtnSubmit"
        Me.BtnSubmit.Size = New System.Drawing.Size(241, 23)
        Me.BtnSubmit.TabIndex = 3
        Me.BtnSubmit.Text = "Submit"
        Me.BtnSubmit.UseVisualStyleBackColor = True
        '
        'Submit
        '
        Me.AcceptButton = Me.BtnSubmit
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(291, 220)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtJobNumber)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtEmpNumber)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtJobRev)
        Me.Controls.Add(Me.BtnSubmit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Submit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Submit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents TxtJobNumber As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtEmpNumber As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtJobRev As TextBox
    Friend WithEvents BtnSubmit As Button
End Class
