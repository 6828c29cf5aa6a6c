<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_Search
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cp = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Bloodgrouptxt = New System.Windows.Forms.TextBox()
        Me.SBlood = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Workstatustxt = New System.Windows.Forms.TextBox()
        Me.SWork = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Fathertxt = New System.Windows.Forms.TextBox()
        Me.SFather = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Disabilitytxt = New System.Windows.Forms.TextBox()
        Me.SDiablity = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Incometotxt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Incomefromtxt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.AgeTOtxt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Agefromtxt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Gendertxt = New System.Windows.Forms.TextBox()
        Me.SGender = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Streettxt = New System.Windows.Forms.TextBox()
        Me.SStreet = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Wardtxt = New System.Windows.Forms.TextBox()
        Me.SWard = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.IDtxt = New System.Windows.Forms.TextBox()
        Me.SIDtxt = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.cp.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.TitleLabel)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(10, 25)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(559, 29)
        Me.Panel2.TabIndex = 5
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(49, 0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(454, 27)
        Me.TitleLabel.TabIndex = 6
        Me.TitleLabel.Text = "Find Details"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 29)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "X"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Orange
        Me.Label1.Location = New System.Drawing.Point(503, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 29)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "OK"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cp
        '
        Me.cp.BackColor = System.Drawing.Color.White
        Me.cp.Controls.Add(Me.Panel11)
        Me.cp.Controls.Add(Me.Panel10)
        Me.cp.Controls.Add(Me.Panel9)
        Me.cp.Controls.Add(Me.Panel8)
        Me.cp.Controls.Add(Me.Panel5)
        Me.cp.Controls.Add(Me.Panel4)
        Me.cp.Controls.Add(Me.Panel7)
        Me.cp.Controls.Add(Me.Panel3)
        Me.cp.Controls.Add(Me.Panel1)
        Me.cp.Controls.Add(Me.Panel6)
        Me.cp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cp.Location = New System.Drawing.Point(10, 54)
        Me.cp.Name = "cp"
        Me.cp.Padding = New System.Windows.Forms.Padding(9)
        Me.cp.Size = New System.Drawing.Size(559, 315)
        Me.cp.TabIndex = 6
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Wheat
        Me.Panel11.Controls.Add(Me.Bloodgrouptxt)
        Me.Panel11.Controls.Add(Me.SBlood)
        Me.Panel11.Controls.Add(Me.Label12)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(9, 270)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(541, 29)
        Me.Panel11.TabIndex = 27
        '
        'Bloodgrouptxt
        '
        Me.Bloodgrouptxt.BackColor = System.Drawing.Color.Wheat
        Me.Bloodgrouptxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Bloodgrouptxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bloodgrouptxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bloodgrouptxt.Location = New System.Drawing.Point(90, 0)
        Me.Bloodgrouptxt.Multiline = True
        Me.Bloodgrouptxt.Name = "Bloodgrouptxt"
        Me.Bloodgrouptxt.Size = New System.Drawing.Size(409, 29)
        Me.Bloodgrouptxt.TabIndex = 7
        '
        'SBlood
        '
        Me.SBlood.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.SBlood.Dock = System.Windows.Forms.DockStyle.Right
        Me.SBlood.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SBlood.ForeColor = System.Drawing.Color.White
        Me.SBlood.Location = New System.Drawing.Point(499, 0)
        Me.SBlood.Name = "SBlood"
        Me.SBlood.Size = New System.Drawing.Size(42, 29)
        Me.SBlood.TabIndex = 6
        Me.SBlood.Tag = "Select 0 as ID,Data from (Select Distinct(BloodGroup)  as Data from Customer)T W" & _
    "here Data Like '%#values#%'"
        Me.SBlood.Text = "S@H"
        Me.SBlood.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 29)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Blood Group"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Workstatustxt)
        Me.Panel10.Controls.Add(Me.SWork)
        Me.Panel10.Controls.Add(Me.Label11)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(9, 241)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(541, 29)
        Me.Panel10.TabIndex = 26
        '
        'Workstatustxt
        '
        Me.Workstatustxt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Workstatustxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Workstatustxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Workstatustxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Workstatustxt.Location = New System.Drawing.Point(90, 0)
        Me.Workstatustxt.Multiline = True
        Me.Workstatustxt.Name = "Workstatustxt"
        Me.Workstatustxt.Size = New System.Drawing.Size(409, 29)
        Me.Workstatustxt.TabIndex = 7
        '
        'SWork
        '
        Me.SWork.BackColor = System.Drawing.Color.DarkMagenta
        Me.SWork.Dock = System.Windows.Forms.DockStyle.Right
        Me.SWork.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SWork.ForeColor = System.Drawing.Color.White
        Me.SWork.Location = New System.Drawing.Point(499, 0)
        Me.SWork.Name = "SWork"
        Me.SWork.Size = New System.Drawing.Size(42, 29)
        Me.SWork.TabIndex = 6
        Me.SWork.Tag = "Select 0 as ID,Data from (Select Distinct(Workstatus)  as Data from Customer)T W" & _
    "here Data Like '%#values#%'"
        Me.SWork.Text = "S@H"
        Me.SWork.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.YellowGreen
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 29)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Work Status"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Wheat
        Me.Panel9.Controls.Add(Me.Fathertxt)
        Me.Panel9.Controls.Add(Me.SFather)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(9, 212)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(541, 29)
        Me.Panel9.TabIndex = 25
        '
        'Fathertxt
        '
        Me.Fathertxt.BackColor = System.Drawing.Color.Wheat
        Me.Fathertxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fathertxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fathertxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fathertxt.Location = New System.Drawing.Point(90, 0)
        Me.Fathertxt.Multiline = True
        Me.Fathertxt.Name = "Fathertxt"
        Me.Fathertxt.Size = New System.Drawing.Size(409, 29)
        Me.Fathertxt.TabIndex = 7
        '
        'SFather
        '
        Me.SFather.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.SFather.Dock = System.Windows.Forms.DockStyle.Right
        Me.SFather.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SFather.ForeColor = System.Drawing.Color.White
        Me.SFather.Location = New System.Drawing.Point(499, 0)
        Me.SFather.Name = "SFather"
        Me.SFather.Size = New System.Drawing.Size(42, 29)
        Me.SFather.TabIndex = 6
        Me.SFather.Tag = "Select 0 as ID,Data from (Select Distinct(Fathername)  as Data from Customer)T W" & _
    "here Data Like '%#values#%'"
        Me.SFather.Text = "S@H"
        Me.SFather.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label18.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 29)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Father Name"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Disabilitytxt)
        Me.Panel8.Controls.Add(Me.SDiablity)
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(9, 183)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(541, 29)
        Me.Panel8.TabIndex = 24
        '
        'Disabilitytxt
        '
        Me.Disabilitytxt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Disabilitytxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Disabilitytxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Disabilitytxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disabilitytxt.Location = New System.Drawing.Point(90, 0)
        Me.Disabilitytxt.Multiline = True
        Me.Disabilitytxt.Name = "Disabilitytxt"
        Me.Disabilitytxt.Size = New System.Drawing.Size(409, 29)
        Me.Disabilitytxt.TabIndex = 7
        '
        'SDiablity
        '
        Me.SDiablity.BackColor = System.Drawing.Color.DarkMagenta
        Me.SDiablity.Dock = System.Windows.Forms.DockStyle.Right
        Me.SDiablity.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDiablity.ForeColor = System.Drawing.Color.White
        Me.SDiablity.Location = New System.Drawing.Point(499, 0)
        Me.SDiablity.Name = "SDiablity"
        Me.SDiablity.Size = New System.Drawing.Size(42, 29)
        Me.SDiablity.TabIndex = 6
        Me.SDiablity.Tag = "Select 0 as ID,Data from (Select Distinct(Physicalstatus)  as Data from Customer)" & _
    "T Where Data Like '%#values#%'"
        Me.SDiablity.Text = "S@H"
        Me.SDiablity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.YellowGreen
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 29)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Disablity"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Wheat
        Me.Panel5.Controls.Add(Me.Incometotxt)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Incomefromtxt)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(9, 154)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(541, 29)
        Me.Panel5.TabIndex = 23
        '
        'Incometotxt
        '
        Me.Incometotxt.BackColor = System.Drawing.Color.Wheat
        Me.Incometotxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Incometotxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Incometotxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Incometotxt.Location = New System.Drawing.Point(208, 0)
        Me.Incometotxt.Name = "Incometotxt"
        Me.Incometotxt.Size = New System.Drawing.Size(333, 22)
        Me.Incometotxt.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.YellowGreen
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(178, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 29)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "To"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Incomefromtxt
        '
        Me.Incomefromtxt.BackColor = System.Drawing.Color.Wheat
        Me.Incomefromtxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Incomefromtxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.Incomefromtxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Incomefromtxt.Location = New System.Drawing.Point(90, 0)
        Me.Incomefromtxt.Name = "Incomefromtxt"
        Me.Incomefromtxt.Size = New System.Drawing.Size(88, 22)
        Me.Incomefromtxt.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 29)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Income From"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.AgeTOtxt)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Agefromtxt)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(9, 125)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(541, 29)
        Me.Panel4.TabIndex = 22
        '
        'AgeTOtxt
        '
        Me.AgeTOtxt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AgeTOtxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AgeTOtxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AgeTOtxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeTOtxt.Location = New System.Drawing.Point(208, 0)
        Me.AgeTOtxt.Name = "AgeTOtxt"
        Me.AgeTOtxt.Size = New System.Drawing.Size(333, 22)
        Me.AgeTOtxt.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.YellowGreen
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(178, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 29)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "To"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Agefromtxt
        '
        Me.Agefromtxt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Agefromtxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Agefromtxt.Dock = System.Windows.Forms.DockStyle.Left
        Me.Agefromtxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Agefromtxt.Location = New System.Drawing.Point(90, 0)
        Me.Agefromtxt.Name = "Agefromtxt"
        Me.Agefromtxt.Size = New System.Drawing.Size(88, 22)
        Me.Agefromtxt.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.YellowGreen
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 29)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Age From"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Wheat
        Me.Panel7.Controls.Add(Me.Gendertxt)
        Me.Panel7.Controls.Add(Me.SGender)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(9, 96)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(541, 29)
        Me.Panel7.TabIndex = 21
        '
        'Gendertxt
        '
        Me.Gendertxt.BackColor = System.Drawing.Color.Wheat
        Me.Gendertxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Gendertxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gendertxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gendertxt.Location = New System.Drawing.Point(90, 0)
        Me.Gendertxt.Multiline = True
        Me.Gendertxt.Name = "Gendertxt"
        Me.Gendertxt.Size = New System.Drawing.Size(409, 29)
        Me.Gendertxt.TabIndex = 7
        '
        'SGender
        '
        Me.SGender.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.SGender.Dock = System.Windows.Forms.DockStyle.Right
        Me.SGender.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SGender.ForeColor = System.Drawing.Color.White
        Me.SGender.Location = New System.Drawing.Point(499, 0)
        Me.SGender.Name = "SGender"
        Me.SGender.Size = New System.Drawing.Size(42, 29)
        Me.SGender.TabIndex = 6
        Me.SGender.Tag = "Select 0 as ID,Data from (Select Distinct(Gender)  as Data from Customer)T Where" & _
    " Data Like '%#values#%'"
        Me.SGender.Text = "S@H"
        Me.SGender.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 29)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Gender"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Streettxt)
        Me.Panel3.Controls.Add(Me.SStreet)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(9, 67)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(541, 29)
        Me.Panel3.TabIndex = 18
        '
        'Streettxt
        '
        Me.Streettxt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Streettxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Streettxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Streettxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Streettxt.Location = New System.Drawing.Point(90, 0)
        Me.Streettxt.Multiline = True
        Me.Streettxt.Name = "Streettxt"
        Me.Streettxt.Size = New System.Drawing.Size(409, 29)
        Me.Streettxt.TabIndex = 7
        '
        'SStreet
        '
        Me.SStreet.BackColor = System.Drawing.Color.DarkMagenta
        Me.SStreet.Dock = System.Windows.Forms.DockStyle.Right
        Me.SStreet.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SStreet.ForeColor = System.Drawing.Color.White
        Me.SStreet.Location = New System.Drawing.Point(499, 0)
        Me.SStreet.Name = "SStreet"
        Me.SStreet.Size = New System.Drawing.Size(42, 29)
        Me.SStreet.TabIndex = 6
        Me.SStreet.Tag = "Select 0 as ID,Data from (Select Distinct(Street)  as Data from Customer)T Where " & _
    "Data Like '%#values#%'"
        Me.SStreet.Text = "S@H"
        Me.SStreet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.YellowGreen
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 29)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Street"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Wheat
        Me.Panel1.Controls.Add(Me.Wardtxt)
        Me.Panel1.Controls.Add(Me.SWard)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(9, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(541, 29)
        Me.Panel1.TabIndex = 17
        '
        'Wardtxt
        '
        Me.Wardtxt.BackColor = System.Drawing.Color.Wheat
        Me.Wardtxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Wardtxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Wardtxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wardtxt.Location = New System.Drawing.Point(90, 0)
        Me.Wardtxt.Name = "Wardtxt"
        Me.Wardtxt.Size = New System.Drawing.Size(409, 22)
        Me.Wardtxt.TabIndex = 6
        '
        'SWard
        '
        Me.SWard.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.SWard.Dock = System.Windows.Forms.DockStyle.Right
        Me.SWard.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SWard.ForeColor = System.Drawing.Color.White
        Me.SWard.Location = New System.Drawing.Point(499, 0)
        Me.SWard.Name = "SWard"
        Me.SWard.Size = New System.Drawing.Size(42, 29)
        Me.SWard.TabIndex = 5
        Me.SWard.Tag = "Select 0 as ID,Data from (Select Distinct(WardNo)  as Data from Customer)T Where " & _
    "Data Like '%#values#%'"
        Me.SWard.Text = "S@H"
        Me.SWard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 29)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Ward"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.Controls.Add(Me.IDtxt)
        Me.Panel6.Controls.Add(Me.SIDtxt)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(9, 9)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(541, 29)
        Me.Panel6.TabIndex = 16
        '
        'IDtxt
        '
        Me.IDtxt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IDtxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDtxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IDtxt.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDtxt.Location = New System.Drawing.Point(90, 0)
        Me.IDtxt.Name = "IDtxt"
        Me.IDtxt.Size = New System.Drawing.Size(409, 22)
        Me.IDtxt.TabIndex = 5
        '
        'SIDtxt
        '
        Me.SIDtxt.BackColor = System.Drawing.Color.DarkMagenta
        Me.SIDtxt.Dock = System.Windows.Forms.DockStyle.Right
        Me.SIDtxt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIDtxt.ForeColor = System.Drawing.Color.White
        Me.SIDtxt.Location = New System.Drawing.Point(499, 0)
        Me.SIDtxt.Name = "SIDtxt"
        Me.SIDtxt.Size = New System.Drawing.Size(42, 29)
        Me.SIDtxt.TabIndex = 4
        Me.SIDtxt.Tag = "Select 0 as ID,IDNo,Name,FatherName,Phone from Customer Where Name Like '#values#" & _
    "%' or IDNo Like '#values#%' Or Phone Like '#values#%'"
        Me.SIDtxt.Text = "S@H"
        Me.SIDtxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.YellowGreen
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 29)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "ID No"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Dialog_Search
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ClientSize = New System.Drawing.Size(579, 379)
        Me.Controls.Add(Me.cp)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_Search"
        Me.Padding = New System.Windows.Forms.Padding(10, 25, 10, 10)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dialog_Search"
        Me.Panel2.ResumeLayout(False)
        Me.cp.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cp As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Incometotxt As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Incomefromtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents AgeTOtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Agefromtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Gendertxt As System.Windows.Forms.TextBox
    Friend WithEvents SGender As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Streettxt As System.Windows.Forms.TextBox
    Friend WithEvents SStreet As System.Windows.Forms.Label
    Friend WithEvents Wardtxt As System.Windows.Forms.TextBox
    Friend WithEvents SWard As System.Windows.Forms.Label
    Friend WithEvents IDtxt As System.Windows.Forms.TextBox
    Friend WithEvents SIDtxt As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Disabilitytxt As System.Windows.Forms.TextBox
    Friend WithEvents SDiablity As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Fathertxt As System.Windows.Forms.TextBox
    Friend WithEvents SFather As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Workstatustxt As System.Windows.Forms.TextBox
    Friend WithEvents SWork As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Bloodgrouptxt As System.Windows.Forms.TextBox
    Friend WithEvents SBlood As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
