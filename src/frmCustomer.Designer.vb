<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomer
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
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BTN_New = New System.Windows.Forms.Label()
        Me.BTN_Delete = New System.Windows.Forms.Label()
        Me.BTNSearch = New System.Windows.Forms.Label()
        Me.BTNSave = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PP1 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Remarkstxt = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Physicalstatustxt = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.AnnualIncometxt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Jobstatustxt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Workstatustxt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.MaritalStatustxt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Phonetxt = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.AadharNotxt = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Districttxt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Citytxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Placetxt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WardNotxt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Streettxt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DoorNotxt = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.BloodGrouptxt = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Gendertxt = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Dateofbirthtxt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Fathernametxt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Nametxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.IDNotxt = New System.Windows.Forms.Label()
        Me.PP2 = New System.Windows.Forms.Panel()
        Me.Phototxt = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.PP3 = New System.Windows.Forms.Panel()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.FName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FRelation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FAge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FGender = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddFamilyDetailstxt = New System.Windows.Forms.Label()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Photo = New System.Windows.Forms.PictureBox()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PP1.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.PP2.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.PP3.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Photo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.BTN_New)
        Me.Panel4.Controls.Add(Me.BTN_Delete)
        Me.Panel4.Controls.Add(Me.BTNSearch)
        Me.Panel4.Controls.Add(Me.BTNSave)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(10, 563)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1003, 29)
        Me.Panel4.TabIndex = 139
        '
        'BTN_New
        '
        Me.BTN_New.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BTN_New.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTN_New.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_New.ForeColor = System.Drawing.Color.White
        Me.BTN_New.Location = New System.Drawing.Point(200, 0)
        Me.BTN_New.Name = "BTN_New"
        Me.BTN_New.Size = New System.Drawing.Size(100, 29)
        Me.BTN_New.TabIndex = 3
        Me.BTN_New.Text = "New"
        Me.BTN_New.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Delete
        '
        Me.BTN_Delete.BackColor = System.Drawing.Color.Red
        Me.BTN_Delete.Dock = System.Windows.Forms.DockStyle.Right
        Me.BTN_Delete.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Delete.ForeColor = System.Drawing.Color.White
        Me.BTN_Delete.Location = New System.Drawing.Point(903, 0)
        Me.BTN_Delete.Name = "BTN_Delete"
        Me.BTN_Delete.Size = New System.Drawing.Size(100, 29)
        Me.BTN_Delete.TabIndex = 2
        Me.BTN_Delete.Text = "Delete"
        Me.BTN_Delete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNSearch
        '
        Me.BTNSearch.BackColor = System.Drawing.Color.Orange
        Me.BTNSearch.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNSearch.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSearch.ForeColor = System.Drawing.Color.White
        Me.BTNSearch.Location = New System.Drawing.Point(100, 0)
        Me.BTNSearch.Name = "BTNSearch"
        Me.BTNSearch.Size = New System.Drawing.Size(100, 29)
        Me.BTNSearch.TabIndex = 1
        Me.BTNSearch.Text = "Search"
        Me.BTNSearch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTNSave
        '
        Me.BTNSave.BackColor = System.Drawing.Color.Green
        Me.BTNSave.Dock = System.Windows.Forms.DockStyle.Left
        Me.BTNSave.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNSave.ForeColor = System.Drawing.Color.White
        Me.BTNSave.Location = New System.Drawing.Point(0, 0)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(100, 29)
        Me.BTNSave.TabIndex = 0
        Me.BTNSave.Text = "Save"
        Me.BTNSave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel18, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1003, 553)
        Me.TableLayoutPanel1.TabIndex = 147
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.PP1)
        Me.Panel5.Controls.Add(Me.Panel12)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel5.Size = New System.Drawing.Size(495, 547)
        Me.Panel5.TabIndex = 0
        '
        'PP1
        '
        Me.PP1.BackColor = System.Drawing.Color.White
        Me.PP1.Controls.Add(Me.Panel17)
        Me.PP1.Controls.Add(Me.Panel16)
        Me.PP1.Controls.Add(Me.Panel15)
        Me.PP1.Controls.Add(Me.Panel13)
        Me.PP1.Controls.Add(Me.Panel14)
        Me.PP1.Controls.Add(Me.Panel26)
        Me.PP1.Controls.Add(Me.Panel11)
        Me.PP1.Controls.Add(Me.Panel3)
        Me.PP1.Controls.Add(Me.Panel1)
        Me.PP1.Controls.Add(Me.Panel2)
        Me.PP1.Controls.Add(Me.Panel10)
        Me.PP1.Controls.Add(Me.Panel9)
        Me.PP1.Controls.Add(Me.Panel8)
        Me.PP1.Controls.Add(Me.Panel7)
        Me.PP1.Controls.Add(Me.Panel6)
        Me.PP1.Controls.Add(Me.Label5)
        Me.PP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PP1.Location = New System.Drawing.Point(10, 10)
        Me.PP1.Name = "PP1"
        Me.PP1.Padding = New System.Windows.Forms.Padding(10)
        Me.PP1.Size = New System.Drawing.Size(475, 517)
        Me.PP1.TabIndex = 151
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Remarkstxt)
        Me.Panel17.Controls.Add(Me.Label18)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(10, 457)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(455, 30)
        Me.Panel17.TabIndex = 39
        '
        'Remarkstxt
        '
        Me.Remarkstxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Remarkstxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remarkstxt.Location = New System.Drawing.Point(90, 0)
        Me.Remarkstxt.Name = "Remarkstxt"
        Me.Remarkstxt.Size = New System.Drawing.Size(365, 26)
        Me.Remarkstxt.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label18.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 30)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Remarks"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Physicalstatustxt)
        Me.Panel16.Controls.Add(Me.Label21)
        Me.Panel16.Controls.Add(Me.AnnualIncometxt)
        Me.Panel16.Controls.Add(Me.Label17)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(10, 427)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(455, 30)
        Me.Panel16.TabIndex = 38
        '
        'Physicalstatustxt
        '
        Me.Physicalstatustxt.BackColor = System.Drawing.Color.White
        Me.Physicalstatustxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Physicalstatustxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Physicalstatustxt.Location = New System.Drawing.Point(287, 0)
        Me.Physicalstatustxt.Name = "Physicalstatustxt"
        Me.Physicalstatustxt.ReadOnly = True
        Me.Physicalstatustxt.Size = New System.Drawing.Size(168, 26)
        Me.Physicalstatustxt.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label21.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(226, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(61, 30)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Physical Disablity*"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AnnualIncometxt
        '
        Me.AnnualIncometxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.AnnualIncometxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnualIncometxt.Location = New System.Drawing.Point(90, 0)
        Me.AnnualIncometxt.Name = "AnnualIncometxt"
        Me.AnnualIncometxt.Size = New System.Drawing.Size(136, 26)
        Me.AnnualIncometxt.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label17.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 30)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Annual Income"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Jobstatustxt)
        Me.Panel15.Controls.Add(Me.Label8)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Location = New System.Drawing.Point(10, 397)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(455, 30)
        Me.Panel15.TabIndex = 37
        '
        'Jobstatustxt
        '
        Me.Jobstatustxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Jobstatustxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jobstatustxt.Location = New System.Drawing.Point(90, 0)
        Me.Jobstatustxt.Name = "Jobstatustxt"
        Me.Jobstatustxt.Size = New System.Drawing.Size(365, 26)
        Me.Jobstatustxt.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 30)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Job Status"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Workstatustxt)
        Me.Panel13.Controls.Add(Me.Label6)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(10, 367)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(455, 30)
        Me.Panel13.TabIndex = 36
        '
        'Workstatustxt
        '
        Me.Workstatustxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Workstatustxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Workstatustxt.Location = New System.Drawing.Point(90, 0)
        Me.Workstatustxt.Name = "Workstatustxt"
        Me.Workstatustxt.Size = New System.Drawing.Size(365, 26)
        Me.Workstatustxt.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 30)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Work Status*"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.MaritalStatustxt)
        Me.Panel14.Controls.Add(Me.Label7)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(10, 337)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(455, 30)
        Me.Panel14.TabIndex = 35
        '
        'MaritalStatustxt
        '
        Me.MaritalStatustxt.BackColor = System.Drawing.Color.White
        Me.MaritalStatustxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MaritalStatustxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaritalStatustxt.Location = New System.Drawing.Point(90, 0)
        Me.MaritalStatustxt.Name = "MaritalStatustxt"
        Me.MaritalStatustxt.ReadOnly = True
        Me.MaritalStatustxt.Size = New System.Drawing.Size(365, 26)
        Me.MaritalStatustxt.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 30)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Marital Status"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.Phonetxt)
        Me.Panel26.Controls.Add(Me.Label20)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel26.Location = New System.Drawing.Point(10, 307)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(455, 30)
        Me.Panel26.TabIndex = 31
        '
        'Phonetxt
        '
        Me.Phonetxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Phonetxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phonetxt.Location = New System.Drawing.Point(90, 0)
        Me.Phonetxt.Name = "Phonetxt"
        Me.Phonetxt.Size = New System.Drawing.Size(365, 26)
        Me.Phonetxt.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label20.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 30)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Phone No"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.AadharNotxt)
        Me.Panel11.Controls.Add(Me.Label15)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(10, 277)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(455, 30)
        Me.Panel11.TabIndex = 24
        '
        'AadharNotxt
        '
        Me.AadharNotxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AadharNotxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AadharNotxt.Location = New System.Drawing.Point(90, 0)
        Me.AadharNotxt.Name = "AadharNotxt"
        Me.AadharNotxt.Size = New System.Drawing.Size(365, 26)
        Me.AadharNotxt.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 30)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Aadhar No"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Districttxt)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(10, 247)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(455, 30)
        Me.Panel3.TabIndex = 23
        '
        'Districttxt
        '
        Me.Districttxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Districttxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Districttxt.Location = New System.Drawing.Point(90, 0)
        Me.Districttxt.Name = "Districttxt"
        Me.Districttxt.Size = New System.Drawing.Size(365, 26)
        Me.Districttxt.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 30)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "District"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Citytxt)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(10, 217)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(455, 30)
        Me.Panel1.TabIndex = 22
        '
        'Citytxt
        '
        Me.Citytxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Citytxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Citytxt.Location = New System.Drawing.Point(90, 0)
        Me.Citytxt.Name = "Citytxt"
        Me.Citytxt.Size = New System.Drawing.Size(365, 26)
        Me.Citytxt.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 30)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "City"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Placetxt)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.WardNotxt)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(10, 187)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(455, 30)
        Me.Panel2.TabIndex = 21
        '
        'Placetxt
        '
        Me.Placetxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Placetxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Placetxt.Location = New System.Drawing.Point(226, 0)
        Me.Placetxt.Name = "Placetxt"
        Me.Placetxt.Size = New System.Drawing.Size(229, 26)
        Me.Placetxt.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(177, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 30)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Place"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WardNotxt
        '
        Me.WardNotxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.WardNotxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WardNotxt.Location = New System.Drawing.Point(90, 0)
        Me.WardNotxt.Name = "WardNotxt"
        Me.WardNotxt.Size = New System.Drawing.Size(87, 26)
        Me.WardNotxt.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 30)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Ward No"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Streettxt)
        Me.Panel10.Controls.Add(Me.Label3)
        Me.Panel10.Controls.Add(Me.DoorNotxt)
        Me.Panel10.Controls.Add(Me.Label12)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(10, 157)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(455, 30)
        Me.Panel10.TabIndex = 19
        '
        'Streettxt
        '
        Me.Streettxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Streettxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Streettxt.Location = New System.Drawing.Point(226, 0)
        Me.Streettxt.Name = "Streettxt"
        Me.Streettxt.Size = New System.Drawing.Size(229, 26)
        Me.Streettxt.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(177, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 30)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Street"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DoorNotxt
        '
        Me.DoorNotxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.DoorNotxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoorNotxt.Location = New System.Drawing.Point(90, 0)
        Me.DoorNotxt.Name = "DoorNotxt"
        Me.DoorNotxt.Size = New System.Drawing.Size(87, 26)
        Me.DoorNotxt.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 30)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Door No"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.BloodGrouptxt)
        Me.Panel9.Controls.Add(Me.Label16)
        Me.Panel9.Controls.Add(Me.Gendertxt)
        Me.Panel9.Controls.Add(Me.Label11)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(10, 127)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(455, 30)
        Me.Panel9.TabIndex = 18
        '
        'BloodGrouptxt
        '
        Me.BloodGrouptxt.BackColor = System.Drawing.Color.White
        Me.BloodGrouptxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BloodGrouptxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BloodGrouptxt.Location = New System.Drawing.Point(226, 0)
        Me.BloodGrouptxt.Name = "BloodGrouptxt"
        Me.BloodGrouptxt.ReadOnly = True
        Me.BloodGrouptxt.Size = New System.Drawing.Size(229, 26)
        Me.BloodGrouptxt.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(177, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 30)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Blood Group*"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Gendertxt
        '
        Me.Gendertxt.BackColor = System.Drawing.Color.White
        Me.Gendertxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.Gendertxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gendertxt.Location = New System.Drawing.Point(90, 0)
        Me.Gendertxt.Name = "Gendertxt"
        Me.Gendertxt.ReadOnly = True
        Me.Gendertxt.Size = New System.Drawing.Size(87, 26)
        Me.Gendertxt.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 30)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Gender*"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Dateofbirthtxt)
        Me.Panel8.Controls.Add(Me.Label10)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(10, 97)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(455, 30)
        Me.Panel8.TabIndex = 17
        '
        'Dateofbirthtxt
        '
        Me.Dateofbirthtxt.BackColor = System.Drawing.Color.White
        Me.Dateofbirthtxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dateofbirthtxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dateofbirthtxt.Location = New System.Drawing.Point(90, 0)
        Me.Dateofbirthtxt.Name = "Dateofbirthtxt"
        Me.Dateofbirthtxt.ReadOnly = True
        Me.Dateofbirthtxt.Size = New System.Drawing.Size(365, 26)
        Me.Dateofbirthtxt.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 30)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Date of Birth"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Fathernametxt)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(10, 67)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(455, 30)
        Me.Panel7.TabIndex = 16
        '
        'Fathernametxt
        '
        Me.Fathernametxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fathernametxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fathernametxt.Location = New System.Drawing.Point(90, 0)
        Me.Fathernametxt.Name = "Fathernametxt"
        Me.Fathernametxt.Size = New System.Drawing.Size(365, 26)
        Me.Fathernametxt.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 30)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Father name"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Nametxt)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(10, 37)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(455, 30)
        Me.Panel6.TabIndex = 15
        '
        'Nametxt
        '
        Me.Nametxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Nametxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nametxt.Location = New System.Drawing.Point(90, 0)
        Me.Nametxt.Name = "Nametxt"
        Me.Nametxt.Size = New System.Drawing.Size(365, 26)
        Me.Nametxt.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 30)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Green
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(10, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(455, 27)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Personal"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel12.Location = New System.Drawing.Point(10, 527)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.Panel12.Size = New System.Drawing.Size(475, 10)
        Me.Panel12.TabIndex = 150
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(504, 3)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(496, 547)
        Me.Panel18.TabIndex = 148
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel20, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel21, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(496, 547)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(3, 3)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel20.Size = New System.Drawing.Size(490, 194)
        Me.Panel20.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel25, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.PP2, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel19, 2, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(470, 174)
        Me.TableLayoutPanel3.TabIndex = 156
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.White
        Me.Panel25.Controls.Add(Me.IDNotxt)
        Me.Panel25.Location = New System.Drawing.Point(3, 3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel25.Size = New System.Drawing.Size(149, 168)
        Me.Panel25.TabIndex = 158
        '
        'IDNotxt
        '
        Me.IDNotxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IDNotxt.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDNotxt.Location = New System.Drawing.Point(10, 10)
        Me.IDNotxt.Name = "IDNotxt"
        Me.IDNotxt.Size = New System.Drawing.Size(129, 148)
        Me.IDNotxt.TabIndex = 2
        Me.IDNotxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PP2
        '
        Me.PP2.BackColor = System.Drawing.Color.White
        Me.PP2.Controls.Add(Me.Photo)
        Me.PP2.Controls.Add(Me.Phototxt)
        Me.PP2.Location = New System.Drawing.Point(158, 3)
        Me.PP2.Name = "PP2"
        Me.PP2.Padding = New System.Windows.Forms.Padding(10)
        Me.PP2.Size = New System.Drawing.Size(150, 168)
        Me.PP2.TabIndex = 155
        '
        'Phototxt
        '
        Me.Phototxt.BackColor = System.Drawing.Color.Green
        Me.Phototxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.Phototxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Phototxt.ForeColor = System.Drawing.Color.White
        Me.Phototxt.Location = New System.Drawing.Point(10, 10)
        Me.Phototxt.Name = "Phototxt"
        Me.Phototxt.Size = New System.Drawing.Size(130, 27)
        Me.Phototxt.TabIndex = 0
        Me.Phototxt.Text = "SET Photo"
        Me.Phototxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(317, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel19.Size = New System.Drawing.Size(150, 168)
        Me.Panel19.TabIndex = 157
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.PP3)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(3, 203)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel21.Size = New System.Drawing.Size(490, 341)
        Me.Panel21.TabIndex = 1
        '
        'PP3
        '
        Me.PP3.BackColor = System.Drawing.Color.White
        Me.PP3.Controls.Add(Me.DGV)
        Me.PP3.Controls.Add(Me.AddFamilyDetailstxt)
        Me.PP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PP3.Location = New System.Drawing.Point(10, 10)
        Me.PP3.Name = "PP3"
        Me.PP3.Padding = New System.Windows.Forms.Padding(10)
        Me.PP3.Size = New System.Drawing.Size(470, 321)
        Me.PP3.TabIndex = 156
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.BackgroundColor = System.Drawing.Color.LightGreen
        Me.DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.LimeGreen
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FName, Me.FRelation, Me.FAge, Me.FGender})
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.GridColor = System.Drawing.Color.LightGreen
        Me.DGV.Location = New System.Drawing.Point(10, 37)
        Me.DGV.Name = "DGV"
        Me.DGV.RowHeadersVisible = False
        Me.DGV.RowTemplate.Height = 20
        Me.DGV.Size = New System.Drawing.Size(450, 274)
        Me.DGV.TabIndex = 1
        '
        'FName
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.FName.DefaultCellStyle = DataGridViewCellStyle13
        Me.FName.FillWeight = 35.0!
        Me.FName.HeaderText = "Name"
        Me.FName.Name = "FName"
        '
        'FRelation
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.FRelation.DefaultCellStyle = DataGridViewCellStyle14
        Me.FRelation.FillWeight = 20.0!
        Me.FRelation.HeaderText = "Relation"
        Me.FRelation.Name = "FRelation"
        '
        'FAge
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.FAge.DefaultCellStyle = DataGridViewCellStyle15
        Me.FAge.FillWeight = 15.0!
        Me.FAge.HeaderText = "Age"
        Me.FAge.Name = "FAge"
        '
        'FGender
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.FGender.DefaultCellStyle = DataGridViewCellStyle16
        Me.FGender.FillWeight = 30.0!
        Me.FGender.HeaderText = "Gender"
        Me.FGender.Name = "FGender"
        '
        'AddFamilyDetailstxt
        '
        Me.AddFamilyDetailstxt.BackColor = System.Drawing.Color.Green
        Me.AddFamilyDetailstxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.AddFamilyDetailstxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddFamilyDetailstxt.ForeColor = System.Drawing.Color.White
        Me.AddFamilyDetailstxt.Location = New System.Drawing.Point(10, 10)
        Me.AddFamilyDetailstxt.Name = "AddFamilyDetailstxt"
        Me.AddFamilyDetailstxt.Size = New System.Drawing.Size(450, 27)
        Me.AddFamilyDetailstxt.TabIndex = 0
        Me.AddFamilyDetailstxt.Text = "Add Family Details"
        Me.AddFamilyDetailstxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Photo
        '
        Me.Photo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Photo.Location = New System.Drawing.Point(10, 37)
        Me.Photo.Name = "Photo"
        Me.Photo.Size = New System.Drawing.Size(130, 121)
        Me.Photo.TabIndex = 1
        Me.Photo.TabStop = False
        '
        'frmCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(1023, 602)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCustomer"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmCustomer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel4.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.PP1.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.PP2.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.PP3.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Photo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BTN_Delete As System.Windows.Forms.Label
    Friend WithEvents BTNSearch As System.Windows.Forms.Label
    Friend WithEvents BTNSave As System.Windows.Forms.Label
    Friend WithEvents BTN_New As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PP1 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents AadharNotxt As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Districttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Citytxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Placetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WardNotxt As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Streettxt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DoorNotxt As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents BloodGrouptxt As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Gendertxt As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Dateofbirthtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Fathernametxt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Nametxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents PP2 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents PP3 As System.Windows.Forms.Panel
    Friend WithEvents AddFamilyDetailstxt As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DGV As System.Windows.Forms.DataGridView
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Photo As System.Windows.Forms.PictureBox
    Friend WithEvents Phototxt As System.Windows.Forms.Label
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents AnnualIncometxt As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Jobstatustxt As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Workstatustxt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents MaritalStatustxt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Phonetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Remarkstxt As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Physicalstatustxt As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents FName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FRelation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FAge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FGender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDNotxt As System.Windows.Forms.Label
End Class
