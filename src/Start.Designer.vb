<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Start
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Start))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtPartNumber = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtSeqNumber = New System.Windows.Forms.TextBox()
        Me.BtnViewOnly = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AssemblyNumber = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.VersionLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BtnViewWithSubmit = New System.Windows.Forms.Button()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(167, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Part Number:"
        '
        'TxtPartNumber
        '
        Me.TxtPartNumber.Location = New System.Drawing.Point(17, 45)
        Me.TxtPartNumber.Name = "TxtPartNumber"
        Me.TxtPartNumber.Size = New System.Drawing.Size(241, 20)
        Me.TxtPartNumber.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(236, 29)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Operation Number:"
        '
        'TxtSeqNumber
        '
        Me.TxtSeqNumber.Location = New System.Drawing.Point(17, 100)
        Me.TxtSeqNumber.Name = "TxtSeqNumber"
        Me.TxtSeqNumber.Size = New System.Drawing.Size(67, 20)
        Me.TxtSeqNumber.TabIndex = 1
        '
        'BtnViewOnly
        '
        Me.BtnViewOnly.Location = New System.Drawing.Point(17, 181)
        Me.BtnViewOnly.Name = "BtnViewOnly"
        Me.BtnViewOnly.Size = New System.Drawing.Size(241, 23)
        Me.BtnViewOnly.TabIndex = 3
        Me.BtnViewOnly.Text = "View Instructions Only"
        Me.BtnViewOnly.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.AssemblyNumber)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.StatusStrip1)
        Me.Panel1.Controls.Add(Me.BtnViewWithSubmit)
        Me.Panel1.Controls.Add(Me.BtnClear)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.BtnViewOnly)
        Me.Panel1.Controls.Add(Me.TxtPartNumber)
        Me.Panel1.Controls.Add(Me.TxtSeqNumber)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(291, 278)
        Me.Panel1.TabIndex = 5
        '
        'AssemblyNumber
        '
        Me.AssemblyNumber.Location = New System.Drawing.Point(17, 155)
        Me.AssemblyNumber.Name = "AssemblyNumber"
        Me.AssemblyNumber.Size = New System.Drawing.Size(67, 20)
        Me.AssemblyNumber.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 29)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Assembly Number:"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VersionLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 256)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(291, 22)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'VersionLabel
        '
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(119, 17)
        Me.VersionLabel.Text = "ToolStripStatusLabel1"
        '
        'BtnViewWithSubmit
        '
        Me.BtnViewWithSubmit.Location = New System.Drawing.Point(17, 210)
        Me.BtnViewWithSubmit.Name = "BtnViewWithSubmit"
        Me.BtnViewWithSubmit.Size = New System.Drawing.Size(241, 23)
        Me.BtnViewWithSubmit.TabIndex = 4
        Me.BtnViewWithSubmit.Text = "View Instructions w/ Submit"
        Me.BtnViewWithSubmit.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        Me.BtnClear.Location = New System.Drawing.Point(187, 12)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(75, 23)
        Me.BtnClear.TabIndex = 4
        Me.BtnClear.Text = "Clear"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'Start
        '
        Me.AcceptButton = Me.BtnViewOnly
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(291, 278)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Start"
        Me.Text = "Inspection Viewer"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents TxtPartNumber As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtSeqNumber As TextBox
    Friend WithEvents BtnViewOnly As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BtnClear As Button
    Friend WithEvents BtnViewWithSubmit As Button
    Friend WithEvents AssemblyNumber As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents VersionLabel As ToolStripStatusLabel
End Class
