<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InspectionViewer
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InspectionViewer))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UaaDimension1TextBox = New System.Windows.Forms.TextBox()
        Me.UInspectionResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.M1_SANDBOXDataSet = New Inspection_Viewer.M1_SANDBOXDataSet()
        Me.UaaDimension2TextBox = New System.Windows.Forms.TextBox()
        Me.UaaDimension3TextBox = New System.Windows.Forms.TextBox()
        Me.Dimension4 = New System.Windows.Forms.Label()
        Me._1025320_021BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.INSPECTIONDataSet = New Inspection_Viewer.INSPECTIONDataSet()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.Dimension1 = New System.Windows.Forms.Label()
        Me.Dimension2 = New System.Windows.Forms.Label()
        Me.Dimension3 = New System.Windows.Forms.Label()
        Me.UaaDimension4TextBox = New System.Windows.Forms.TextBox()
        Me._1025320_021TableAdapter = New Inspection_Viewer.INSPECTIONDataSetTableAdapters._1025320_021TableAdapter()
        Me.TableAdapterManager = New Inspection_Viewer.INSPECTIONDataSetTableAdapters.TableAdapterManager()
        Me.TableAdapterManager1 = New Inspection_Viewer.M1_SANDBOXDataSetTableAdapters.TableAdapterManager()
        Me.UInspectionResultsTableAdapter = New Inspection_Viewer.M1_SANDBOXDataSetTableAdapters.uInspectionResultsTableAdapter()
        Me.PartNumber = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtPartASM = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtRevDate = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtRev = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtFrequency = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.seqNumber = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.AxAcroPDF1 = New AxAcroPDFLib.AxAcroPDF()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtJobNumber = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtJobRev = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtEmpNumber = New System.Windows.Forms.TextBox()
        CType(Me.UInspectionResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M1_SANDBOXDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._1025320_021BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INSPECTIONDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Part #:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Step #:"
        '
        'UaaDimension1TextBox
        '
        Me.UaaDimension1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UInspectionResultsBindingSource, "uaaDimension1", True))
        Me.UaaDimension1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UaaDimension1TextBox.Location = New System.Drawing.Point(8, 160)
        Me.UaaDimension1TextBox.Name = "UaaDimension1TextBox"
        Me.UaaDimension1TextBox.Size = New System.Drawing.Size(522, 29)
        Me.UaaDimension1TextBox.TabIndex = 0
        '
        'UInspectionResultsBindingSource
        '
        Me.UInspectionResultsBindingSource.DataMember = "uInspectionResults"
        Me.UInspectionResultsBindingSource.DataSource = Me.M1_SANDBOXDataSet
        '
        'M1_SANDBOXDataSet
        '
        Me.M1_SANDBOXDataSet.DataSetName = "M1_SANDBOXDataSet"
        Me.M1_SANDBOXDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UaaDimension2TextBox
        '
        Me.UaaDimension2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UInspectionResultsBindingSource, "uaaDimension2", True))
        Me.UaaDimension2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UaaDimension2TextBox.Location = New System.Drawing.Point(8, 219)
        Me.UaaDimension2TextBox.Name = "UaaDimension2TextBox"
        Me.UaaDimension2TextBox.Size = New System.Drawing.Size(522, 29)
        Me.UaaDimension2TextBox.TabIndex = 1
        '
        'UaaDimension3TextBox
        '
        Me.UaaDimension3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UInspectionResultsBindingSource, "uaaDimension3", True))
        Me.UaaDimension3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UaaDimension3TextBox.Location = New System.Drawing.Point(8, 278)
        Me.UaaDimension3TextBox.Name = "UaaDimension3TextBox"
        Me.UaaDimension3TextBox.Size = New System.Drawing.Size(522, 29)
        Me.UaaDimension3TextBox.TabIndex = 2
        '
        'Dimension4
        '
        Me.Dimension4.AutoSize = True
        Me.Dimension4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dimension4.Location = New System.Drawing.Point(4, 310)
        Me.Dimension4.Name = "Dimension4"
        Me.Dimension4.Size = New System.Drawing.Size(110, 24)
        Me.Dimension4.TabIndex = 16
        Me.Dimension4.Text = "Dimension4"
        '
        '_1025320_021BindingSource
        '
        Me._1025320_021BindingSource.DataMember = "1025320_021"
        Me._1025320_021BindingSource.DataSource = Me.INSPECTIONDataSet
        '
        'INSPECTIONDataSet
        '
        Me.INSPECTIONDataSet.DataSetName = "INSPECTIONDataSet"
        Me.INSPECTIONDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SaveButton
        '
        Me.SaveButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SaveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(0, 650)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(619, 41)
        Me.SaveButton.TabIndex = 4
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'Dimension1
        '
        Me.Dimension1.AutoSize = True
        Me.Dimension1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dimension1.Location = New System.Drawing.Point(4, 133)
        Me.Dimension1.Name = "Dimension1"
        Me.Dimension1.Size = New System.Drawing.Size(110, 24)
        Me.Dimension1.TabIndex = 22
        Me.Dimension1.Text = "Dimension1"
        '
        'Dimension2
        '
        Me.Dimension2.AutoSize = True
        Me.Dimension2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dimension2.Location = New System.Drawing.Point(4, 192)
        Me.Dimension2.Name = "Dimension2"
        Me.Dimension2.Size = New System.Drawing.Size(110, 24)
        Me.Dimension2.TabIndex = 23
        Me.Dimension2.Text = "Dimension2"
        '
        'Dimension3
        '
        Me.Dimension3.AutoSize = True
        Me.Dimension3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dimension3.Location = New System.Drawing.Point(4, 251)
        Me.Dimension3.Name = "Dimension3"
        Me.Dimension3.Size = New System.Drawing.Size(110, 24)
        Me.Dimension3.TabIndex = 24
        Me.Dimension3.Text = "Dimension3"
        '
        'UaaDimension4TextBox
        '
        Me.UaaDimension4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UInspectionResultsBindingSource, "uaaDimension4", True))
        Me.UaaDimension4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UaaDimension4TextBox.Location = New System.Drawing.Point(8, 337)
        Me.UaaDimension4TextBox.Name = "UaaDimension4TextBox"
        Me.UaaDimension4TextBox.Size = New System.Drawing.Size(522, 29)
        Me.UaaDimension4TextBox.TabIndex = 3
        '
        '_1025320_021TableAdapter
        '
        Me._1025320_021TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager._1025320_021TableAdapter = Me._1025320_021TableAdapter
        Me.TableAdapterManager._1025320_02TableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = Inspection_Viewer.INSPECTIONDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.DocumentLinksTableAdapter = Nothing
        Me.TableAdapterManager1.PartOperationsTableAdapter = Nothing
        Me.TableAdapterManager1.uInspectionInstructionsTableAdapter = Nothing
        Me.TableAdapterManager1.uInspectionResultsTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = Inspection_Viewer.M1_SANDBOXDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.uSerialNumberHistoryTableAdapter = Nothing
        '
        'UInspectionResultsTableAdapter
        '
        Me.UInspectionResultsTableAdapter.ClearBeforeFill = True
        '
        'PartNumber
        '
        Me.PartNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartNumber.Location = New System.Drawing.Point(115, 6)
        Me.PartNumber.Name = "PartNumber"
        Me.PartNumber.ReadOnly = True
        Me.PartNumber.Size = New System.Drawing.Size(178, 29)
        Me.PartNumber.TabIndex = 26
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TxtEmpNumber)
        Me.Panel1.Controls.Add(Me.TxtJobRev)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TxtJobNumber)
        Me.Panel1.Controls.Add(Me.TxtPartASM)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TxtRevDate)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TxtRev)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TxtFrequency)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.seqNumber)
        Me.Panel1.Controls.Add(Me.SaveButton)
        Me.Panel1.Controls.Add(Me.Dimension3)
        Me.Panel1.Controls.Add(Me.Dimension4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Dimension2)
        Me.Panel1.Controls.Add(Me.Dimension1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.UaaDimension1TextBox)
        Me.Panel1.Controls.Add(Me.PartNumber)
        Me.Panel1.Controls.Add(Me.UaaDimension2TextBox)
        Me.Panel1.Controls.Add(Me.UaaDimension3TextBox)
        Me.Panel1.Controls.Add(Me.UaaDimension4TextBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(619, 691)
        Me.Panel1.TabIndex = 27
        '
        'TxtPartASM
        '
        Me.TxtPartASM.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPartASM.Location = New System.Drawing.Point(115, 78)
        Me.TxtPartASM.Name = "TxtPartASM"
        Me.TxtPartASM.ReadOnly = True
        Me.TxtPartASM.Size = New System.Drawing.Size(178, 29)
        Me.TxtPartASM.TabIndex = 43
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 24)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Assembly:"
        '
        'TxtRevDate
        '
        Me.TxtRevDate.AutoSize = True
        Me.TxtRevDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRevDate.Location = New System.Drawing.Point(266, 631)
        Me.TxtRevDate.Name = "TxtRevDate"
        Me.TxtRevDate.Size = New System.Drawing.Size(41, 16)
        Me.TxtRevDate.TabIndex = 41
        Me.TxtRevDate.Text = "NULL"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(196, 631)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 16)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Rev Date:"
        '
        'TxtRev
        '
        Me.TxtRev.AutoSize = True
        Me.TxtRev.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRev.Location = New System.Drawing.Point(44, 631)
        Me.TxtRev.Name = "TxtRev"
        Me.TxtRev.Size = New System.Drawing.Size(41, 16)
        Me.TxtRev.TabIndex = 39
        Me.TxtRev.Text = "NULL"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 631)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 16)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Rev:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 454)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(514, 16)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "*Inspections must be completed each day after 1st pc and per frequency listed abo" &
    "ve."
        '
        'TxtFrequency
        '
        Me.TxtFrequency.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFrequency.Location = New System.Drawing.Point(269, 422)
        Me.TxtFrequency.Name = "TxtFrequency"
        Me.TxtFrequency.ReadOnly = True
        Me.TxtFrequency.Size = New System.Drawing.Size(97, 29)
        Me.TxtFrequency.TabIndex = 34
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 425)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(259, 24)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Inspection Report Frequency:"
        '
        'seqNumber
        '
        Me.seqNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seqNumber.Location = New System.Drawing.Point(115, 43)
        Me.seqNumber.Name = "seqNumber"
        Me.seqNumber.ReadOnly = True
        Me.seqNumber.Size = New System.Drawing.Size(178, 29)
        Me.seqNumber.TabIndex = 28
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.AxAcroPDF1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(625, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(684, 691)
        Me.Panel2.TabIndex = 28
        '
        'AxAcroPDF1
        '
        Me.AxAcroPDF1.Enabled = True
        Me.AxAcroPDF1.Location = New System.Drawing.Point(15, 6)
        Me.AxAcroPDF1.Name = "AxAcroPDF1"
        Me.AxAcroPDF1.OcxState = CType(resources.GetObject("AxAcroPDF1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxAcroPDF1.Size = New System.Drawing.Size(192, 192)
        Me.AxAcroPDF1.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(358, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 24)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "Job #:"
        '
        'TxtJobNumber
        '
        Me.TxtJobNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtJobNumber.Location = New System.Drawing.Point(425, 8)
        Me.TxtJobNumber.Name = "TxtJobNumber"
        Me.TxtJobNumber.ReadOnly = True
        Me.TxtJobNumber.Size = New System.Drawing.Size(178, 29)
        Me.TxtJobNumber.TabIndex = 45
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(335, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 24)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Job Rev:"
        '
        'TxtJobRev
        '
        Me.TxtJobRev.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtJobRev.Location = New System.Drawing.Point(425, 43)
        Me.TxtJobRev.Name = "TxtJobRev"
        Me.TxtJobRev.ReadOnly = True
        Me.TxtJobRev.Size = New System.Drawing.Size(178, 29)
        Me.TxtJobRev.TabIndex = 47
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(303, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 24)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Employee #:"
        '
        'TxtEmpNumber
        '
        Me.TxtEmpNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEmpNumber.Location = New System.Drawing.Point(425, 78)
        Me.TxtEmpNumber.Name = "TxtEmpNumber"
        Me.TxtEmpNumber.ReadOnly = True
        Me.TxtEmpNumber.Size = New System.Drawing.Size(178, 29)
        Me.TxtEmpNumber.TabIndex = 47
        '
        'InspectionViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1309, 691)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "InspectionViewer"
        Me.Text = "Inspection Sheet"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.UInspectionResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M1_SANDBOXDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._1025320_021BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INSPECTIONDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents INSPECTIONDataSet As Inspection_Viewer.INSPECTIONDataSet
    Friend WithEvents _1025320_021BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _1025320_021TableAdapter As Inspection_Viewer.INSPECTIONDataSetTableAdapters._1025320_021TableAdapter
    Friend WithEvents TableAdapterManager As Inspection_Viewer.INSPECTIONDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents M1_SANDBOXDataSet As Inspection_Viewer.M1_SANDBOXDataSet
    Friend WithEvents UInspectionResultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager1 As Inspection_Viewer.M1_SANDBOXDataSetTableAdapters.TableAdapterManager
    Friend WithEvents UaaDimension1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents UaaDimension2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents UaaDimension3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dimension4 As System.Windows.Forms.Label
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents UInspectionResultsTableAdapter As Inspection_Viewer.M1_SANDBOXDataSetTableAdapters.uInspectionResultsTableAdapter
    Friend WithEvents Dimension1 As System.Windows.Forms.Label
    Friend WithEvents Dimension2 As System.Windows.Forms.Label
    Friend WithEvents Dimension3 As System.Windows.Forms.Label
    Friend WithEvents UaaDimension4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PartNumber As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents AxAcroPDF1 As AxAcroPDFLib.AxAcroPDF
    Friend WithEvents TxtFrequency As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtRevDate As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtRev As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents seqNumber As System.Windows.Forms.TextBox
    Friend WithEvents TxtPartASM As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtJobNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtEmpNumber As System.Windows.Forms.TextBox
    Friend WithEvents TxtJobRev As System.Windows.Forms.TextBox

End Class
