<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBarcode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBarcode))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tbCode39 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.tb2of5 = New System.Windows.Forms.TabPage
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.tbCode128 = New System.Windows.Forms.TabPage
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.tbCode11 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.tbCode93 = New System.Windows.Forms.TabPage
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.tbMSI = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.tbCodabar = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.tbCode4 = New System.Windows.Forms.TabPage
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.tbEAN13 = New System.Windows.Forms.TabPage
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.tbUPCA = New System.Windows.Forms.TabPage
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.tbEAN8 = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.tbUPCE = New System.Windows.Forms.TabPage
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.CheckBox53 = New System.Windows.Forms.CheckBox
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.tbISBN = New System.Windows.Forms.TabPage
        Me.CheckBox54 = New System.Windows.Forms.CheckBox
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.tbCodeID = New System.Windows.Forms.TabPage
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button57 = New System.Windows.Forms.Button
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.CheckBox67 = New System.Windows.Forms.CheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Button58 = New System.Windows.Forms.Button
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.CheckBox68 = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Button59 = New System.Windows.Forms.Button
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.CheckBox69 = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Button54 = New System.Windows.Forms.Button
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.CheckBox64 = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button55 = New System.Windows.Forms.Button
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.CheckBox65 = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Button56 = New System.Windows.Forms.Button
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.CheckBox66 = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button51 = New System.Windows.Forms.Button
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.CheckBox61 = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button52 = New System.Windows.Forms.Button
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.CheckBox62 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button53 = New System.Windows.Forms.Button
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.CheckBox63 = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button48 = New System.Windows.Forms.Button
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.CheckBox58 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button49 = New System.Windows.Forms.Button
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.CheckBox59 = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button50 = New System.Windows.Forms.Button
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.CheckBox60 = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button47 = New System.Windows.Forms.Button
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.CheckBox57 = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button46 = New System.Windows.Forms.Button
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.CheckBox56 = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button45 = New System.Windows.Forms.Button
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.CheckBox55 = New System.Windows.Forms.CheckBox
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.tbWAND = New System.Windows.Forms.TabPage
        Me.CheckBox70 = New System.Windows.Forms.CheckBox
        Me.CheckBox71 = New System.Windows.Forms.CheckBox
        Me.CheckBox72 = New System.Windows.Forms.CheckBox
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.tb2of5IATA = New System.Windows.Forms.TabPage
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.tbMatrix2of5 = New System.Windows.Forms.TabPage
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.tbChinaPostage = New System.Windows.Forms.TabPage
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.tbCode39.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tb2of5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tbCode128.SuspendLayout()
        Me.tbCode11.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.tbCode93.SuspendLayout()
        Me.tbMSI.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.tbCodabar.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.tbCode4.SuspendLayout()
        Me.tbEAN13.SuspendLayout()
        Me.tbUPCA.SuspendLayout()
        Me.tbEAN8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.tbUPCE.SuspendLayout()
        Me.tbISBN.SuspendLayout()
        Me.tbCodeID.SuspendLayout()
        Me.tbWAND.SuspendLayout()
        Me.tb2of5IATA.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.tbMatrix2of5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.tbChinaPostage.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tbCode39)
        Me.TabControl1.Controls.Add(Me.tb2of5)
        Me.TabControl1.Controls.Add(Me.tbCode128)
        Me.TabControl1.Controls.Add(Me.tbCode11)
        Me.TabControl1.Controls.Add(Me.tbCode93)
        Me.TabControl1.Controls.Add(Me.tbMSI)
        Me.TabControl1.Controls.Add(Me.tbCodabar)
        Me.TabControl1.Controls.Add(Me.tbCode4)
        Me.TabControl1.Controls.Add(Me.tbEAN13)
        Me.TabControl1.Controls.Add(Me.tbUPCA)
        Me.TabControl1.Controls.Add(Me.tbEAN8)
        Me.TabControl1.Controls.Add(Me.tbUPCE)
        Me.TabControl1.Controls.Add(Me.tbISBN)
        Me.TabControl1.Controls.Add(Me.tbCodeID)
        Me.TabControl1.Controls.Add(Me.tbWAND)
        Me.TabControl1.Controls.Add(Me.tb2of5IATA)
        Me.TabControl1.Controls.Add(Me.tbMatrix2of5)
        Me.TabControl1.Controls.Add(Me.tbChinaPostage)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(115, 25)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(563, 437)
        Me.TabControl1.TabIndex = 0
        '
        'tbCode39
        '
        Me.tbCode39.Controls.Add(Me.Button2)
        Me.tbCode39.Controls.Add(Me.Button1)
        Me.tbCode39.Controls.Add(Me.GroupBox2)
        Me.tbCode39.Controls.Add(Me.GroupBox1)
        Me.tbCode39.Location = New System.Drawing.Point(4, 29)
        Me.tbCode39.Name = "tbCode39"
        Me.tbCode39.Padding = New System.Windows.Forms.Padding(3)
        Me.tbCode39.Size = New System.Drawing.Size(555, 404)
        Me.tbCode39.TabIndex = 0
        Me.tbCode39.Text = "Code 39 / Code 32"
        Me.tbCode39.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(403, 345)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(102, 31)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Default"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(210, 345)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 31)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Accept"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(337, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 227)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Code 32"
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Enabled = False
        Me.CheckBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(38, 69)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox9.TabIndex = 1
        Me.CheckBox9.Text = "Verify Stick"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(38, 34)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox10.TabIndex = 0
        Me.CheckBox10.Text = "Enable"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(48, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 227)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Code 39"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(38, 174)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(118, 19)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "Verify Checksum"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(38, 139)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(170, 19)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "Transmit Check Character"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(38, 104)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(191, 19)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Transmit Start / End Character"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(38, 69)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(79, 19)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Full ASCII"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(38, 34)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Enable"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'tb2of5
        '
        Me.tb2of5.Controls.Add(Me.CheckBox8)
        Me.tb2of5.Controls.Add(Me.CheckBox7)
        Me.tb2of5.Controls.Add(Me.CheckBox6)
        Me.tb2of5.Controls.Add(Me.GroupBox3)
        Me.tb2of5.Controls.Add(Me.Button3)
        Me.tb2of5.Controls.Add(Me.Button4)
        Me.tb2of5.Location = New System.Drawing.Point(4, 29)
        Me.tb2of5.Name = "tb2of5"
        Me.tb2of5.Padding = New System.Windows.Forms.Padding(3)
        Me.tb2of5.Size = New System.Drawing.Size(555, 404)
        Me.tb2of5.TabIndex = 1
        Me.tb2of5.Text = "Interleaved 2 of 5"
        Me.tb2of5.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Enabled = False
        Me.CheckBox8.Location = New System.Drawing.Point(72, 140)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(118, 19)
        Me.CheckBox8.TabIndex = 9
        Me.CheckBox8.Text = "Verify Checksum"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Enabled = False
        Me.CheckBox7.Location = New System.Drawing.Point(72, 97)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(170, 19)
        Me.CheckBox7.TabIndex = 8
        Me.CheckBox7.Text = "Transmit Check Character"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(72, 58)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox6.TabIndex = 7
        Me.CheckBox6.Text = "Enable"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Button38)
        Me.GroupBox3.Controls.Add(Me.Button37)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(72, 202)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(414, 110)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Barcode Length"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(361, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "(HEX)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(361, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "(HEX)"
        '
        'Button38
        '
        Me.Button38.Enabled = False
        Me.Button38.Image = CType(resources.GetObject("Button38.Image"), System.Drawing.Image)
        Me.Button38.Location = New System.Drawing.Point(329, 62)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(26, 26)
        Me.Button38.TabIndex = 5
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Enabled = False
        Me.Button37.Image = CType(resources.GetObject("Button37.Image"), System.Drawing.Image)
        Me.Button37.Location = New System.Drawing.Point(329, 30)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(26, 26)
        Me.Button37.TabIndex = 4
        Me.Button37.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(270, 64)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(59, 21)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Text = "043000"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(270, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(59, 21)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "0430"
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(41, 62)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(199, 20)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "User Define Length Setting:"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(41, 32)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(185, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Barcode Length Setting:"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(403, 345)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(102, 31)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Default"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(210, 345)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(102, 31)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Accept"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'tbCode128
        '
        Me.tbCode128.Controls.Add(Me.CheckBox21)
        Me.tbCode128.Controls.Add(Me.CheckBox22)
        Me.tbCode128.Controls.Add(Me.CheckBox23)
        Me.tbCode128.Controls.Add(Me.Button5)
        Me.tbCode128.Controls.Add(Me.Button6)
        Me.tbCode128.Location = New System.Drawing.Point(4, 29)
        Me.tbCode128.Name = "tbCode128"
        Me.tbCode128.Size = New System.Drawing.Size(555, 404)
        Me.tbCode128.TabIndex = 5
        Me.tbCode128.Text = "Code 128"
        Me.tbCode128.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(80, 131)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(116, 19)
        Me.CheckBox21.TabIndex = 12
        Me.CheckBox21.Text = "UCC / EAN / 128"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.Location = New System.Drawing.Point(80, 88)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(201, 19)
        Me.CheckBox22.TabIndex = 11
        Me.CheckBox22.Text = "Checkdigit (not send checkdigit)"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Location = New System.Drawing.Point(80, 49)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox23.TabIndex = 10
        Me.CheckBox23.Text = "Enable"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(403, 346)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(102, 31)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Default"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(210, 346)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(102, 31)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "Accept"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'tbCode11
        '
        Me.tbCode11.Controls.Add(Me.GroupBox7)
        Me.tbCode11.Controls.Add(Me.CheckBox24)
        Me.tbCode11.Controls.Add(Me.CheckBox25)
        Me.tbCode11.Controls.Add(Me.CheckBox26)
        Me.tbCode11.Controls.Add(Me.Button7)
        Me.tbCode11.Controls.Add(Me.Button8)
        Me.tbCode11.Location = New System.Drawing.Point(4, 29)
        Me.tbCode11.Name = "tbCode11"
        Me.tbCode11.Size = New System.Drawing.Size(555, 404)
        Me.tbCode11.TabIndex = 6
        Me.tbCode11.Text = "Code 11"
        Me.tbCode11.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton10)
        Me.GroupBox7.Controls.Add(Me.RadioButton9)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(110, 101)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(335, 73)
        Me.GroupBox7.TabIndex = 16
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Number of Check Character"
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Checked = True
        Me.RadioButton10.Location = New System.Drawing.Point(202, 31)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(49, 19)
        Me.RadioButton10.TabIndex = 1
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Two"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(54, 31)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(48, 19)
        Me.RadioButton9.TabIndex = 0
        Me.RadioButton9.Text = "One"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(111, 246)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox24.TabIndex = 15
        Me.CheckBox24.Text = "Checkdigit"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(111, 203)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(170, 19)
        Me.CheckBox25.TabIndex = 14
        Me.CheckBox25.Text = "Transmit Check Character"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.Location = New System.Drawing.Point(110, 53)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox26.TabIndex = 13
        Me.CheckBox26.Text = "Enable"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(403, 346)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(102, 31)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Default"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(210, 346)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(102, 31)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "Accept"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'tbCode93
        '
        Me.tbCode93.Controls.Add(Me.CheckBox27)
        Me.tbCode93.Controls.Add(Me.CheckBox28)
        Me.tbCode93.Controls.Add(Me.Button9)
        Me.tbCode93.Controls.Add(Me.Button10)
        Me.tbCode93.Location = New System.Drawing.Point(4, 29)
        Me.tbCode93.Name = "tbCode93"
        Me.tbCode93.Size = New System.Drawing.Size(555, 404)
        Me.tbCode93.TabIndex = 7
        Me.tbCode93.Text = "Code 93"
        Me.tbCode93.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Checked = True
        Me.CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox27.Enabled = False
        Me.CheckBox27.Location = New System.Drawing.Point(139, 134)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox27.TabIndex = 16
        Me.CheckBox27.Text = "Checkdigit"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(139, 83)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox28.TabIndex = 15
        Me.CheckBox28.Text = "Enable"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(403, 346)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(102, 31)
        Me.Button9.TabIndex = 7
        Me.Button9.Text = "Default"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(210, 346)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(102, 31)
        Me.Button10.TabIndex = 6
        Me.Button10.Text = "Accept"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'tbMSI
        '
        Me.tbMSI.Controls.Add(Me.GroupBox9)
        Me.tbMSI.Controls.Add(Me.GroupBox8)
        Me.tbMSI.Controls.Add(Me.CheckBox29)
        Me.tbMSI.Controls.Add(Me.CheckBox30)
        Me.tbMSI.Controls.Add(Me.Button11)
        Me.tbMSI.Controls.Add(Me.Button12)
        Me.tbMSI.Location = New System.Drawing.Point(4, 29)
        Me.tbMSI.Name = "tbMSI"
        Me.tbMSI.Size = New System.Drawing.Size(555, 404)
        Me.tbMSI.TabIndex = 8
        Me.tbMSI.Text = "MSI-PLESSEY"
        Me.tbMSI.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RadioButton14)
        Me.GroupBox9.Controls.Add(Me.RadioButton15)
        Me.GroupBox9.Controls.Add(Me.RadioButton16)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(66, 189)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(420, 116)
        Me.GroupBox9.TabIndex = 18
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Transmit/Truncate Checkdigit"
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(36, 72)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(186, 19)
        Me.RadioButton14.TabIndex = 2
        Me.RadioButton14.Text = "Truncate 1st & 2nd checkdigit"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Checked = True
        Me.RadioButton15.Location = New System.Drawing.Point(244, 31)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(138, 19)
        Me.RadioButton15.TabIndex = 1
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "Transmit checkdigit"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(36, 31)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(159, 19)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.Text = "Truncate 1st checkdigit"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButton13)
        Me.GroupBox8.Controls.Add(Me.RadioButton11)
        Me.GroupBox8.Controls.Add(Me.RadioButton12)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(66, 94)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(420, 73)
        Me.GroupBox8.TabIndex = 17
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Enable MOD"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(306, 31)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(87, 19)
        Me.RadioButton13.TabIndex = 2
        Me.RadioButton13.Text = "MOD 11-10"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Location = New System.Drawing.Point(181, 31)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(69, 19)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "MOD 10"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(36, 31)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(87, 19)
        Me.RadioButton12.TabIndex = 0
        Me.RadioButton12.Text = "MOD 10-10"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(322, 50)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(116, 19)
        Me.CheckBox29.TabIndex = 16
        Me.CheckBox29.Text = "Verify Checkdigit"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Checked = True
        Me.CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox30.Location = New System.Drawing.Point(115, 50)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox30.TabIndex = 15
        Me.CheckBox30.Text = "Enable"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(403, 345)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(102, 31)
        Me.Button11.TabIndex = 7
        Me.Button11.Text = "Default"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(210, 345)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(102, 31)
        Me.Button12.TabIndex = 6
        Me.Button12.Text = "Accept"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'tbCodabar
        '
        Me.tbCodabar.Controls.Add(Me.GroupBox10)
        Me.tbCodabar.Controls.Add(Me.CheckBox31)
        Me.tbCodabar.Controls.Add(Me.CheckBox32)
        Me.tbCodabar.Controls.Add(Me.Button13)
        Me.tbCodabar.Controls.Add(Me.Button14)
        Me.tbCodabar.Location = New System.Drawing.Point(4, 29)
        Me.tbCodabar.Name = "tbCodabar"
        Me.tbCodabar.Size = New System.Drawing.Size(555, 404)
        Me.tbCodabar.TabIndex = 9
        Me.tbCodabar.Text = "CODABAR / NW7"
        Me.tbCodabar.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RadioButton20)
        Me.GroupBox10.Controls.Add(Me.RadioButton17)
        Me.GroupBox10.Controls.Add(Me.RadioButton18)
        Me.GroupBox10.Controls.Add(Me.RadioButton19)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(67, 145)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(420, 137)
        Me.GroupBox10.TabIndex = 20
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Start/End Transmit Type"
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton20.Location = New System.Drawing.Point(62, 41)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(86, 16)
        Me.RadioButton20.TabIndex = 3
        Me.RadioButton20.Text = "ABCD/ABCD"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton17.Location = New System.Drawing.Point(62, 87)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(86, 16)
        Me.RadioButton17.TabIndex = 2
        Me.RadioButton17.Text = "ABCD/TN*E"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Checked = True
        Me.RadioButton18.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton18.Location = New System.Drawing.Point(258, 41)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(86, 16)
        Me.RadioButton18.TabIndex = 1
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "abcd/abcd"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton19.Location = New System.Drawing.Point(258, 87)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(86, 16)
        Me.RadioButton19.TabIndex = 0
        Me.RadioButton19.Text = "abcd/tn*e"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(82, 87)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(188, 19)
        Me.CheckBox31.TabIndex = 19
        Me.CheckBox31.Text = "Transmit Start/End Character."
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Checked = True
        Me.CheckBox32.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox32.Location = New System.Drawing.Point(82, 44)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox32.TabIndex = 18
        Me.CheckBox32.Text = "Enable"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(403, 345)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(102, 31)
        Me.Button13.TabIndex = 7
        Me.Button13.Text = "Default"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(210, 345)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(102, 31)
        Me.Button14.TabIndex = 6
        Me.Button14.Text = "Accept"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'tbCode4
        '
        Me.tbCode4.Controls.Add(Me.CheckBox33)
        Me.tbCode4.Controls.Add(Me.Button15)
        Me.tbCode4.Controls.Add(Me.Button16)
        Me.tbCode4.Location = New System.Drawing.Point(4, 29)
        Me.tbCode4.Name = "tbCode4"
        Me.tbCode4.Size = New System.Drawing.Size(555, 404)
        Me.tbCode4.TabIndex = 10
        Me.tbCode4.Text = "Code 4"
        Me.tbCode4.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Checked = True
        Me.CheckBox33.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox33.Enabled = False
        Me.CheckBox33.Location = New System.Drawing.Point(100, 60)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox33.TabIndex = 19
        Me.CheckBox33.Text = "Enable"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(403, 346)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(102, 31)
        Me.Button15.TabIndex = 7
        Me.Button15.Text = "Default"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(210, 346)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(102, 31)
        Me.Button16.TabIndex = 6
        Me.Button16.Text = "Accept"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'tbEAN13
        '
        Me.tbEAN13.Controls.Add(Me.CheckBox39)
        Me.tbEAN13.Controls.Add(Me.CheckBox38)
        Me.tbEAN13.Controls.Add(Me.CheckBox37)
        Me.tbEAN13.Controls.Add(Me.CheckBox36)
        Me.tbEAN13.Controls.Add(Me.CheckBox35)
        Me.tbEAN13.Controls.Add(Me.CheckBox34)
        Me.tbEAN13.Controls.Add(Me.Button17)
        Me.tbEAN13.Controls.Add(Me.Button18)
        Me.tbEAN13.Location = New System.Drawing.Point(4, 29)
        Me.tbEAN13.Name = "tbEAN13"
        Me.tbEAN13.Size = New System.Drawing.Size(555, 404)
        Me.tbEAN13.TabIndex = 11
        Me.tbEAN13.Text = "EAN-13 / JAN-13"
        Me.tbEAN13.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(107, 202)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(123, 19)
        Me.CheckBox39.TabIndex = 24
        Me.CheckBox39.Text = "Truncate 1st digit."
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Checked = True
        Me.CheckBox38.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox38.Location = New System.Drawing.Point(107, 149)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(173, 19)
        Me.CheckBox38.TabIndex = 23
        Me.CheckBox38.Text = "Transmit Check Character."
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Checked = True
        Me.CheckBox37.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox37.Location = New System.Drawing.Point(304, 99)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox37.TabIndex = 22
        Me.CheckBox37.Text = "Checkdigit"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(107, 99)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(93, 19)
        Me.CheckBox36.TabIndex = 21
        Me.CheckBox36.Text = "ADD-ON 2/5"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(304, 52)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(127, 19)
        Me.CheckBox35.TabIndex = 20
        Me.CheckBox35.Text = "Truncate 2nd digit."
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Checked = True
        Me.CheckBox34.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox34.Location = New System.Drawing.Point(107, 52)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox34.TabIndex = 19
        Me.CheckBox34.Text = "Enable"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(403, 345)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(102, 31)
        Me.Button17.TabIndex = 7
        Me.Button17.Text = "Default"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(210, 345)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(102, 31)
        Me.Button18.TabIndex = 6
        Me.Button18.Text = "Accept"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'tbUPCA
        '
        Me.tbUPCA.Controls.Add(Me.CheckBox40)
        Me.tbUPCA.Controls.Add(Me.CheckBox41)
        Me.tbUPCA.Controls.Add(Me.CheckBox43)
        Me.tbUPCA.Controls.Add(Me.CheckBox44)
        Me.tbUPCA.Controls.Add(Me.CheckBox45)
        Me.tbUPCA.Controls.Add(Me.Button19)
        Me.tbUPCA.Controls.Add(Me.Button20)
        Me.tbUPCA.Location = New System.Drawing.Point(4, 29)
        Me.tbUPCA.Name = "tbUPCA"
        Me.tbUPCA.Size = New System.Drawing.Size(555, 404)
        Me.tbUPCA.TabIndex = 12
        Me.tbUPCA.Text = "UPC-A"
        Me.tbUPCA.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(105, 201)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(153, 19)
        Me.CheckBox40.TabIndex = 30
        Me.CheckBox40.Text = "Truncate Leading Digit."
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Checked = True
        Me.CheckBox41.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox41.Location = New System.Drawing.Point(105, 148)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(173, 19)
        Me.CheckBox41.TabIndex = 29
        Me.CheckBox41.Text = "Transmit Check Character."
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(105, 98)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(93, 19)
        Me.CheckBox43.TabIndex = 27
        Me.CheckBox43.Text = "ADD-ON 2/5"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(302, 51)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(169, 19)
        Me.CheckBox44.TabIndex = 26
        Me.CheckBox44.Text = "UPC-A Convert to EAN-13."
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Checked = True
        Me.CheckBox45.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox45.Location = New System.Drawing.Point(105, 51)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox45.TabIndex = 25
        Me.CheckBox45.Text = "Enable"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(403, 345)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(102, 31)
        Me.Button19.TabIndex = 7
        Me.Button19.Text = "Default"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(210, 345)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(102, 31)
        Me.Button20.TabIndex = 6
        Me.Button20.Text = "Accept"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'tbEAN8
        '
        Me.tbEAN8.Controls.Add(Me.GroupBox11)
        Me.tbEAN8.Controls.Add(Me.CheckBox42)
        Me.tbEAN8.Controls.Add(Me.CheckBox46)
        Me.tbEAN8.Controls.Add(Me.CheckBox47)
        Me.tbEAN8.Controls.Add(Me.CheckBox48)
        Me.tbEAN8.Controls.Add(Me.Button21)
        Me.tbEAN8.Controls.Add(Me.Button22)
        Me.tbEAN8.Location = New System.Drawing.Point(4, 29)
        Me.tbEAN8.Name = "tbEAN8"
        Me.tbEAN8.Size = New System.Drawing.Size(555, 404)
        Me.tbEAN8.TabIndex = 13
        Me.tbEAN8.Text = "EAN-8 / JAN-8"
        Me.tbEAN8.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RadioButton21)
        Me.GroupBox11.Controls.Add(Me.RadioButton22)
        Me.GroupBox11.Controls.Add(Me.RadioButton23)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(285, 51)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(220, 190)
        Me.GroupBox11.TabIndex = 35
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "EAN-8 Convert to EAN-13"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Checked = True
        Me.RadioButton21.Location = New System.Drawing.Point(35, 139)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(67, 19)
        Me.RadioButton21.TabIndex = 2
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "Disable"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.Checked = True
        Me.RadioButton22.Location = New System.Drawing.Point(35, 77)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(159, 56)
        Me.RadioButton22.TabIndex = 1
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "Enable 2 [add zeros in the middle of barcode]"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.Location = New System.Drawing.Point(35, 32)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(159, 46)
        Me.RadioButton23.TabIndex = 0
        Me.RadioButton23.Text = "Enable 1 [add zeros in the front of barcode]"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(77, 210)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(153, 19)
        Me.CheckBox42.TabIndex = 34
        Me.CheckBox42.Text = "Truncate Leading Digit."
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Checked = True
        Me.CheckBox46.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox46.Location = New System.Drawing.Point(77, 157)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(173, 19)
        Me.CheckBox46.TabIndex = 33
        Me.CheckBox46.Text = "Transmit Check Character."
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(77, 107)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(93, 19)
        Me.CheckBox47.TabIndex = 32
        Me.CheckBox47.Text = "ADD-ON 2/5"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Checked = True
        Me.CheckBox48.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox48.Location = New System.Drawing.Point(77, 60)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox48.TabIndex = 31
        Me.CheckBox48.Text = "Enable"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(403, 346)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(102, 31)
        Me.Button21.TabIndex = 7
        Me.Button21.Text = "Default"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(210, 346)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(102, 31)
        Me.Button22.TabIndex = 6
        Me.Button22.Text = "Accept"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'tbUPCE
        '
        Me.tbUPCE.Controls.Add(Me.CheckBox49)
        Me.tbUPCE.Controls.Add(Me.CheckBox50)
        Me.tbUPCE.Controls.Add(Me.CheckBox51)
        Me.tbUPCE.Controls.Add(Me.CheckBox52)
        Me.tbUPCE.Controls.Add(Me.CheckBox53)
        Me.tbUPCE.Controls.Add(Me.Button23)
        Me.tbUPCE.Controls.Add(Me.Button24)
        Me.tbUPCE.Location = New System.Drawing.Point(4, 29)
        Me.tbUPCE.Name = "tbUPCE"
        Me.tbUPCE.Size = New System.Drawing.Size(555, 404)
        Me.tbUPCE.TabIndex = 14
        Me.tbUPCE.Text = "UPC-E"
        Me.tbUPCE.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(106, 216)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(153, 19)
        Me.CheckBox49.TabIndex = 35
        Me.CheckBox49.Text = "Truncate Leading Digit."
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Checked = True
        Me.CheckBox50.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox50.Location = New System.Drawing.Point(106, 163)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(173, 19)
        Me.CheckBox50.TabIndex = 34
        Me.CheckBox50.Text = "Transmit Check Character."
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(106, 113)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(93, 19)
        Me.CheckBox51.TabIndex = 33
        Me.CheckBox51.Text = "ADD-ON 2/5"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(303, 66)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(162, 19)
        Me.CheckBox52.TabIndex = 32
        Me.CheckBox52.Text = "UPC-E Convert to UPC-A"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Checked = True
        Me.CheckBox53.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox53.Location = New System.Drawing.Point(106, 66)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox53.TabIndex = 31
        Me.CheckBox53.Text = "Enable"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(402, 345)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(102, 31)
        Me.Button23.TabIndex = 7
        Me.Button23.Text = "Default"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(209, 345)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(102, 31)
        Me.Button24.TabIndex = 6
        Me.Button24.Text = "Accept"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'tbISBN
        '
        Me.tbISBN.Controls.Add(Me.CheckBox54)
        Me.tbISBN.Controls.Add(Me.Button25)
        Me.tbISBN.Controls.Add(Me.Button26)
        Me.tbISBN.Location = New System.Drawing.Point(4, 29)
        Me.tbISBN.Name = "tbISBN"
        Me.tbISBN.Size = New System.Drawing.Size(555, 404)
        Me.tbISBN.TabIndex = 15
        Me.tbISBN.Text = "ISBN / ISSN"
        Me.tbISBN.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(113, 63)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox54.TabIndex = 32
        Me.CheckBox54.Text = "Enable"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(403, 345)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(102, 31)
        Me.Button25.TabIndex = 7
        Me.Button25.Text = "Default"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(210, 345)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(102, 31)
        Me.Button26.TabIndex = 6
        Me.Button26.Text = "Accept"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'tbCodeID
        '
        Me.tbCodeID.Controls.Add(Me.Label21)
        Me.tbCodeID.Controls.Add(Me.Button57)
        Me.tbCodeID.Controls.Add(Me.TextBox21)
        Me.tbCodeID.Controls.Add(Me.CheckBox67)
        Me.tbCodeID.Controls.Add(Me.Label22)
        Me.tbCodeID.Controls.Add(Me.Button58)
        Me.tbCodeID.Controls.Add(Me.TextBox22)
        Me.tbCodeID.Controls.Add(Me.CheckBox68)
        Me.tbCodeID.Controls.Add(Me.Label23)
        Me.tbCodeID.Controls.Add(Me.Button59)
        Me.tbCodeID.Controls.Add(Me.TextBox23)
        Me.tbCodeID.Controls.Add(Me.CheckBox69)
        Me.tbCodeID.Controls.Add(Me.Label18)
        Me.tbCodeID.Controls.Add(Me.Button54)
        Me.tbCodeID.Controls.Add(Me.TextBox18)
        Me.tbCodeID.Controls.Add(Me.CheckBox64)
        Me.tbCodeID.Controls.Add(Me.Label19)
        Me.tbCodeID.Controls.Add(Me.Button55)
        Me.tbCodeID.Controls.Add(Me.TextBox19)
        Me.tbCodeID.Controls.Add(Me.CheckBox65)
        Me.tbCodeID.Controls.Add(Me.Label20)
        Me.tbCodeID.Controls.Add(Me.Button56)
        Me.tbCodeID.Controls.Add(Me.TextBox20)
        Me.tbCodeID.Controls.Add(Me.CheckBox66)
        Me.tbCodeID.Controls.Add(Me.Label15)
        Me.tbCodeID.Controls.Add(Me.Button51)
        Me.tbCodeID.Controls.Add(Me.TextBox15)
        Me.tbCodeID.Controls.Add(Me.CheckBox61)
        Me.tbCodeID.Controls.Add(Me.Label16)
        Me.tbCodeID.Controls.Add(Me.Button52)
        Me.tbCodeID.Controls.Add(Me.TextBox16)
        Me.tbCodeID.Controls.Add(Me.CheckBox62)
        Me.tbCodeID.Controls.Add(Me.Label17)
        Me.tbCodeID.Controls.Add(Me.Button53)
        Me.tbCodeID.Controls.Add(Me.TextBox17)
        Me.tbCodeID.Controls.Add(Me.CheckBox63)
        Me.tbCodeID.Controls.Add(Me.Label12)
        Me.tbCodeID.Controls.Add(Me.Button48)
        Me.tbCodeID.Controls.Add(Me.TextBox12)
        Me.tbCodeID.Controls.Add(Me.CheckBox58)
        Me.tbCodeID.Controls.Add(Me.Label13)
        Me.tbCodeID.Controls.Add(Me.Button49)
        Me.tbCodeID.Controls.Add(Me.TextBox13)
        Me.tbCodeID.Controls.Add(Me.CheckBox59)
        Me.tbCodeID.Controls.Add(Me.Label14)
        Me.tbCodeID.Controls.Add(Me.Button50)
        Me.tbCodeID.Controls.Add(Me.TextBox14)
        Me.tbCodeID.Controls.Add(Me.CheckBox60)
        Me.tbCodeID.Controls.Add(Me.Label11)
        Me.tbCodeID.Controls.Add(Me.Button47)
        Me.tbCodeID.Controls.Add(Me.TextBox11)
        Me.tbCodeID.Controls.Add(Me.CheckBox57)
        Me.tbCodeID.Controls.Add(Me.Label10)
        Me.tbCodeID.Controls.Add(Me.Button46)
        Me.tbCodeID.Controls.Add(Me.TextBox10)
        Me.tbCodeID.Controls.Add(Me.CheckBox56)
        Me.tbCodeID.Controls.Add(Me.Label9)
        Me.tbCodeID.Controls.Add(Me.Button45)
        Me.tbCodeID.Controls.Add(Me.TextBox9)
        Me.tbCodeID.Controls.Add(Me.CheckBox55)
        Me.tbCodeID.Controls.Add(Me.Button27)
        Me.tbCodeID.Controls.Add(Me.Button28)
        Me.tbCodeID.Location = New System.Drawing.Point(4, 29)
        Me.tbCodeID.Name = "tbCodeID"
        Me.tbCodeID.Size = New System.Drawing.Size(555, 404)
        Me.tbCodeID.TabIndex = 16
        Me.tbCodeID.Text = "Code ID"
        Me.tbCodeID.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(500, 313)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 16)
        Me.Label21.TabIndex = 67
        Me.Label21.Text = "(HEX)"
        '
        'Button57
        '
        Me.Button57.Enabled = False
        Me.Button57.Image = CType(resources.GetObject("Button57.Image"), System.Drawing.Image)
        Me.Button57.Location = New System.Drawing.Point(468, 306)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(26, 26)
        Me.Button57.TabIndex = 66
        Me.Button57.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.Enabled = False
        Me.TextBox21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(409, 309)
        Me.TextBox21.MaxLength = 2
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(59, 21)
        Me.TextBox21.TabIndex = 65
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox67.Location = New System.Drawing.Point(390, 284)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(62, 19)
        Me.CheckBox67.TabIndex = 64
        Me.CheckBox67.Text = "UPC-A"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(319, 313)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 16)
        Me.Label22.TabIndex = 63
        Me.Label22.Text = "(HEX)"
        '
        'Button58
        '
        Me.Button58.Enabled = False
        Me.Button58.Image = CType(resources.GetObject("Button58.Image"), System.Drawing.Image)
        Me.Button58.Location = New System.Drawing.Point(287, 306)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(26, 26)
        Me.Button58.TabIndex = 62
        Me.Button58.UseVisualStyleBackColor = True
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(228, 309)
        Me.TextBox22.MaxLength = 2
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(59, 21)
        Me.TextBox22.TabIndex = 61
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox68.Location = New System.Drawing.Point(209, 284)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(96, 19)
        Me.CheckBox68.TabIndex = 60
        Me.CheckBox68.Text = "Matrix 2 of 5"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(139, 313)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 16)
        Me.Label23.TabIndex = 59
        Me.Label23.Text = "(HEX)"
        '
        'Button59
        '
        Me.Button59.Enabled = False
        Me.Button59.Image = CType(resources.GetObject("Button59.Image"), System.Drawing.Image)
        Me.Button59.Location = New System.Drawing.Point(107, 306)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(26, 26)
        Me.Button59.TabIndex = 58
        Me.Button59.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.Enabled = False
        Me.TextBox23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(48, 309)
        Me.TextBox23.MaxLength = 2
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(59, 21)
        Me.TextBox23.TabIndex = 57
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox69.Location = New System.Drawing.Point(29, 284)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(102, 19)
        Me.CheckBox69.TabIndex = 56
        Me.CheckBox69.Text = "MSI/PLESSEY"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(500, 247)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 16)
        Me.Label18.TabIndex = 55
        Me.Label18.Text = "(HEX)"
        '
        'Button54
        '
        Me.Button54.Enabled = False
        Me.Button54.Image = CType(resources.GetObject("Button54.Image"), System.Drawing.Image)
        Me.Button54.Location = New System.Drawing.Point(468, 240)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(26, 26)
        Me.Button54.TabIndex = 54
        Me.Button54.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(409, 243)
        Me.TextBox18.MaxLength = 2
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(59, 21)
        Me.TextBox18.TabIndex = 53
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox64.Location = New System.Drawing.Point(390, 218)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(60, 19)
        Me.CheckBox64.TabIndex = 52
        Me.CheckBox64.Text = "EAN-8"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(319, 247)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 16)
        Me.Label19.TabIndex = 51
        Me.Label19.Text = "(HEX)"
        '
        'Button55
        '
        Me.Button55.Enabled = False
        Me.Button55.Image = CType(resources.GetObject("Button55.Image"), System.Drawing.Image)
        Me.Button55.Location = New System.Drawing.Point(287, 240)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(26, 26)
        Me.Button55.TabIndex = 50
        Me.Button55.UseVisualStyleBackColor = True
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(228, 243)
        Me.TextBox19.MaxLength = 2
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(59, 21)
        Me.TextBox19.TabIndex = 49
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox65.Location = New System.Drawing.Point(209, 218)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(123, 19)
        Me.CheckBox65.TabIndex = 48
        Me.CheckBox65.Text = "Interleaved 2 of 5"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(139, 247)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 16)
        Me.Label20.TabIndex = 47
        Me.Label20.Text = "(HEX)"
        '
        'Button56
        '
        Me.Button56.Enabled = False
        Me.Button56.Image = CType(resources.GetObject("Button56.Image"), System.Drawing.Image)
        Me.Button56.Location = New System.Drawing.Point(107, 240)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(26, 26)
        Me.Button56.TabIndex = 46
        Me.Button56.UseVisualStyleBackColor = True
        '
        'TextBox20
        '
        Me.TextBox20.Enabled = False
        Me.TextBox20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(48, 243)
        Me.TextBox20.MaxLength = 2
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(59, 21)
        Me.TextBox20.TabIndex = 45
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox66.Location = New System.Drawing.Point(29, 218)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(72, 19)
        Me.CheckBox66.TabIndex = 44
        Me.CheckBox66.Text = "Code 93"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(500, 183)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 16)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "(HEX)"
        '
        'Button51
        '
        Me.Button51.Enabled = False
        Me.Button51.Image = CType(resources.GetObject("Button51.Image"), System.Drawing.Image)
        Me.Button51.Location = New System.Drawing.Point(468, 176)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(26, 26)
        Me.Button51.TabIndex = 42
        Me.Button51.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.Enabled = False
        Me.TextBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(409, 179)
        Me.TextBox15.MaxLength = 2
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(59, 21)
        Me.TextBox15.TabIndex = 41
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox61.Location = New System.Drawing.Point(390, 154)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(119, 19)
        Me.CheckBox61.TabIndex = 40
        Me.CheckBox61.Text = "CODABAR / NW7"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(319, 183)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 16)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "(HEX)"
        '
        'Button52
        '
        Me.Button52.Enabled = False
        Me.Button52.Image = CType(resources.GetObject("Button52.Image"), System.Drawing.Image)
        Me.Button52.Location = New System.Drawing.Point(287, 176)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(26, 26)
        Me.Button52.TabIndex = 38
        Me.Button52.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(228, 179)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(59, 21)
        Me.TextBox16.TabIndex = 37
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Enabled = False
        Me.CheckBox62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox62.Location = New System.Drawing.Point(209, 154)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox62.TabIndex = 36
        Me.CheckBox62.Text = "Code 4"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(139, 183)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 16)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "(HEX)"
        '
        'Button53
        '
        Me.Button53.Enabled = False
        Me.Button53.Image = CType(resources.GetObject("Button53.Image"), System.Drawing.Image)
        Me.Button53.Location = New System.Drawing.Point(107, 176)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(26, 26)
        Me.Button53.TabIndex = 34
        Me.Button53.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(48, 179)
        Me.TextBox17.MaxLength = 2
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(59, 21)
        Me.TextBox17.TabIndex = 33
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox63.Location = New System.Drawing.Point(29, 154)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(108, 19)
        Me.CheckBox63.TabIndex = 32
        Me.CheckBox63.Text = "China Postage"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(500, 117)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 16)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "(HEX)"
        '
        'Button48
        '
        Me.Button48.Enabled = False
        Me.Button48.Image = CType(resources.GetObject("Button48.Image"), System.Drawing.Image)
        Me.Button48.Location = New System.Drawing.Point(468, 110)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(26, 26)
        Me.Button48.TabIndex = 30
        Me.Button48.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.Enabled = False
        Me.TextBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(409, 113)
        Me.TextBox12.MaxLength = 2
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(59, 21)
        Me.TextBox12.TabIndex = 29
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox58.Location = New System.Drawing.Point(390, 88)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(72, 19)
        Me.CheckBox58.TabIndex = 28
        Me.CheckBox58.Text = "Code 11"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(319, 117)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 16)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "(HEX)"
        '
        'Button49
        '
        Me.Button49.Enabled = False
        Me.Button49.Image = CType(resources.GetObject("Button49.Image"), System.Drawing.Image)
        Me.Button49.Location = New System.Drawing.Point(287, 110)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(26, 26)
        Me.Button49.TabIndex = 26
        Me.Button49.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(228, 113)
        Me.TextBox13.MaxLength = 2
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(59, 21)
        Me.TextBox13.TabIndex = 25
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox59.Location = New System.Drawing.Point(209, 88)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(61, 19)
        Me.CheckBox59.TabIndex = 24
        Me.CheckBox59.Text = "UPC-E"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(139, 117)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 16)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "(HEX)"
        '
        'Button50
        '
        Me.Button50.Enabled = False
        Me.Button50.Image = CType(resources.GetObject("Button50.Image"), System.Drawing.Image)
        Me.Button50.Location = New System.Drawing.Point(107, 110)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(26, 26)
        Me.Button50.TabIndex = 22
        Me.Button50.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.Enabled = False
        Me.TextBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(48, 113)
        Me.TextBox14.MaxLength = 2
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(59, 21)
        Me.TextBox14.TabIndex = 21
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox60.Location = New System.Drawing.Point(29, 88)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(113, 19)
        Me.CheckBox60.TabIndex = 20
        Me.CheckBox60.Text = "Industrial 2 of 5"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(500, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 16)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "(HEX)"
        '
        'Button47
        '
        Me.Button47.Enabled = False
        Me.Button47.Image = CType(resources.GetObject("Button47.Image"), System.Drawing.Image)
        Me.Button47.Location = New System.Drawing.Point(468, 40)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(26, 26)
        Me.Button47.TabIndex = 18
        Me.Button47.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(409, 43)
        Me.TextBox11.MaxLength = 2
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(59, 21)
        Me.TextBox11.TabIndex = 17
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox57.Location = New System.Drawing.Point(390, 18)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(79, 19)
        Me.CheckBox57.TabIndex = 16
        Me.CheckBox57.Text = "Code 128"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(319, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 16)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "(HEX)"
        '
        'Button46
        '
        Me.Button46.Enabled = False
        Me.Button46.Image = CType(resources.GetObject("Button46.Image"), System.Drawing.Image)
        Me.Button46.Location = New System.Drawing.Point(287, 40)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(26, 26)
        Me.Button46.TabIndex = 14
        Me.Button46.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(228, 43)
        Me.TextBox10.MaxLength = 2
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(59, 21)
        Me.TextBox10.TabIndex = 13
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox56.Location = New System.Drawing.Point(209, 18)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(67, 19)
        Me.CheckBox56.TabIndex = 12
        Me.CheckBox56.Text = "EAN-13"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(139, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 16)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "(HEX)"
        '
        'Button45
        '
        Me.Button45.Enabled = False
        Me.Button45.Image = CType(resources.GetObject("Button45.Image"), System.Drawing.Image)
        Me.Button45.Location = New System.Drawing.Point(107, 40)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(26, 26)
        Me.Button45.TabIndex = 10
        Me.Button45.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(48, 43)
        Me.TextBox9.MaxLength = 2
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(59, 21)
        Me.TextBox9.TabIndex = 9
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox55.Location = New System.Drawing.Point(29, 18)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(127, 19)
        Me.CheckBox55.TabIndex = 8
        Me.CheckBox55.Text = "Code 39 / Code 32"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(402, 345)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(102, 31)
        Me.Button27.TabIndex = 7
        Me.Button27.Text = "Default"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(209, 345)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(102, 31)
        Me.Button28.TabIndex = 6
        Me.Button28.Text = "Accept"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'tbWAND
        '
        Me.tbWAND.Controls.Add(Me.CheckBox70)
        Me.tbWAND.Controls.Add(Me.CheckBox71)
        Me.tbWAND.Controls.Add(Me.CheckBox72)
        Me.tbWAND.Controls.Add(Me.Button29)
        Me.tbWAND.Controls.Add(Me.Button30)
        Me.tbWAND.Location = New System.Drawing.Point(4, 29)
        Me.tbWAND.Name = "tbWAND"
        Me.tbWAND.Size = New System.Drawing.Size(555, 404)
        Me.tbWAND.TabIndex = 17
        Me.tbWAND.Text = "RSS-14"
        Me.tbWAND.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Enabled = False
        Me.CheckBox70.Location = New System.Drawing.Point(99, 140)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(188, 19)
        Me.CheckBox70.TabIndex = 16
        Me.CheckBox70.Text = "Translate RSS-14 to UCC128"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Enabled = False
        Me.CheckBox71.Location = New System.Drawing.Point(99, 97)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(210, 19)
        Me.CheckBox71.TabIndex = 15
        Me.CheckBox71.Text = "Check digit ( not send checkdigit )"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(99, 58)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox72.TabIndex = 14
        Me.CheckBox72.Text = "Enable"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(403, 345)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(102, 31)
        Me.Button29.TabIndex = 7
        Me.Button29.Text = "Default"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(210, 345)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(102, 31)
        Me.Button30.TabIndex = 6
        Me.Button30.Text = "Accept"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'tb2of5IATA
        '
        Me.tb2of5IATA.Controls.Add(Me.CheckBox14)
        Me.tb2of5IATA.Controls.Add(Me.CheckBox11)
        Me.tb2of5IATA.Controls.Add(Me.CheckBox12)
        Me.tb2of5IATA.Controls.Add(Me.CheckBox13)
        Me.tb2of5IATA.Controls.Add(Me.GroupBox4)
        Me.tb2of5IATA.Controls.Add(Me.Button31)
        Me.tb2of5IATA.Controls.Add(Me.Button32)
        Me.tb2of5IATA.Location = New System.Drawing.Point(4, 29)
        Me.tb2of5IATA.Name = "tb2of5IATA"
        Me.tb2of5IATA.Size = New System.Drawing.Size(555, 404)
        Me.tb2of5IATA.TabIndex = 2
        Me.tb2of5IATA.Text = "Industrial 2 of 5 / IATA"
        Me.tb2of5IATA.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(323, 97)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(50, 19)
        Me.CheckBox14.TabIndex = 14
        Me.CheckBox14.Text = "IATA"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(74, 140)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(118, 19)
        Me.CheckBox11.TabIndex = 13
        Me.CheckBox11.Text = "Verify Checksum"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Location = New System.Drawing.Point(74, 97)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(170, 19)
        Me.CheckBox12.TabIndex = 12
        Me.CheckBox12.Text = "Transmit Check Character"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(74, 58)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox13.TabIndex = 11
        Me.CheckBox13.Text = "Enable"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Button39)
        Me.GroupBox4.Controls.Add(Me.Button40)
        Me.GroupBox4.Controls.Add(Me.TextBox3)
        Me.GroupBox4.Controls.Add(Me.TextBox4)
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(74, 202)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(414, 110)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Barcode Length"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(361, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "(HEX)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(361, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "(HEX)"
        '
        'Button39
        '
        Me.Button39.Image = CType(resources.GetObject("Button39.Image"), System.Drawing.Image)
        Me.Button39.Location = New System.Drawing.Point(329, 62)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(26, 26)
        Me.Button39.TabIndex = 5
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Image = CType(resources.GetObject("Button40.Image"), System.Drawing.Image)
        Me.Button40.Location = New System.Drawing.Point(329, 30)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(26, 26)
        Me.Button40.TabIndex = 4
        Me.Button40.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(270, 64)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Text = "021800"
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(270, 33)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(59, 21)
        Me.TextBox4.TabIndex = 2
        Me.TextBox4.Text = "0218"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(41, 62)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(185, 20)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.Text = "User Define Length Setting:"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(41, 34)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(166, 20)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Barcode Length Setting:"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(402, 344)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(102, 31)
        Me.Button31.TabIndex = 7
        Me.Button31.Text = "Default"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(209, 344)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(102, 31)
        Me.Button32.TabIndex = 6
        Me.Button32.Text = "Accept"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'tbMatrix2of5
        '
        Me.tbMatrix2of5.Controls.Add(Me.CheckBox15)
        Me.tbMatrix2of5.Controls.Add(Me.CheckBox16)
        Me.tbMatrix2of5.Controls.Add(Me.CheckBox17)
        Me.tbMatrix2of5.Controls.Add(Me.GroupBox5)
        Me.tbMatrix2of5.Controls.Add(Me.Button33)
        Me.tbMatrix2of5.Controls.Add(Me.Button34)
        Me.tbMatrix2of5.Location = New System.Drawing.Point(4, 29)
        Me.tbMatrix2of5.Name = "tbMatrix2of5"
        Me.tbMatrix2of5.Size = New System.Drawing.Size(555, 404)
        Me.tbMatrix2of5.TabIndex = 3
        Me.tbMatrix2of5.Text = "Matrix 2 of 5"
        Me.tbMatrix2of5.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(71, 137)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(118, 19)
        Me.CheckBox15.TabIndex = 17
        Me.CheckBox15.Text = "Verify Checksum"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Location = New System.Drawing.Point(71, 94)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(170, 19)
        Me.CheckBox16.TabIndex = 16
        Me.CheckBox16.Text = "Transmit Check Character"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(71, 55)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox17.TabIndex = 15
        Me.CheckBox17.Text = "Enable"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Button41)
        Me.GroupBox5.Controls.Add(Me.Button42)
        Me.GroupBox5.Controls.Add(Me.TextBox5)
        Me.GroupBox5.Controls.Add(Me.TextBox6)
        Me.GroupBox5.Controls.Add(Me.RadioButton5)
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(71, 199)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(414, 110)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Barcode Length"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(361, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "(HEX)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(361, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "(HEX)"
        '
        'Button41
        '
        Me.Button41.Image = CType(resources.GetObject("Button41.Image"), System.Drawing.Image)
        Me.Button41.Location = New System.Drawing.Point(329, 62)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(26, 26)
        Me.Button41.TabIndex = 5
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Image = CType(resources.GetObject("Button42.Image"), System.Drawing.Image)
        Me.Button42.Location = New System.Drawing.Point(329, 30)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(26, 26)
        Me.Button42.TabIndex = 4
        Me.Button42.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(270, 64)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(59, 21)
        Me.TextBox5.TabIndex = 3
        Me.TextBox5.Text = "022800"
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(270, 33)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(59, 21)
        Me.TextBox6.TabIndex = 2
        Me.TextBox6.Text = "0228"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(41, 62)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(185, 20)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "User Define Length Setting:"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(41, 34)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(166, 20)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Barcode Length Setting:"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(402, 344)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(102, 31)
        Me.Button33.TabIndex = 7
        Me.Button33.Text = "Default"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(209, 344)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(102, 31)
        Me.Button34.TabIndex = 6
        Me.Button34.Text = "Accept"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'tbChinaPostage
        '
        Me.tbChinaPostage.Controls.Add(Me.CheckBox18)
        Me.tbChinaPostage.Controls.Add(Me.CheckBox19)
        Me.tbChinaPostage.Controls.Add(Me.CheckBox20)
        Me.tbChinaPostage.Controls.Add(Me.GroupBox6)
        Me.tbChinaPostage.Controls.Add(Me.Button35)
        Me.tbChinaPostage.Controls.Add(Me.Button36)
        Me.tbChinaPostage.Location = New System.Drawing.Point(4, 29)
        Me.tbChinaPostage.Name = "tbChinaPostage"
        Me.tbChinaPostage.Size = New System.Drawing.Size(555, 404)
        Me.tbChinaPostage.TabIndex = 4
        Me.tbChinaPostage.Text = "China Postage"
        Me.tbChinaPostage.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(71, 134)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(118, 19)
        Me.CheckBox18.TabIndex = 17
        Me.CheckBox18.Text = "Verify Checksum"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Checked = True
        Me.CheckBox19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox19.Location = New System.Drawing.Point(71, 91)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(170, 19)
        Me.CheckBox19.TabIndex = 16
        Me.CheckBox19.Text = "Transmit Check Character"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(71, 52)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(65, 19)
        Me.CheckBox20.TabIndex = 15
        Me.CheckBox20.Text = "Enable"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.Button43)
        Me.GroupBox6.Controls.Add(Me.Button44)
        Me.GroupBox6.Controls.Add(Me.TextBox7)
        Me.GroupBox6.Controls.Add(Me.TextBox8)
        Me.GroupBox6.Controls.Add(Me.RadioButton7)
        Me.GroupBox6.Controls.Add(Me.RadioButton8)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(71, 196)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(414, 110)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Barcode Length"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(361, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 16)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "(HEX)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(361, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "(HEX)"
        '
        'Button43
        '
        Me.Button43.Image = CType(resources.GetObject("Button43.Image"), System.Drawing.Image)
        Me.Button43.Location = New System.Drawing.Point(329, 62)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(26, 26)
        Me.Button43.TabIndex = 5
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Image = CType(resources.GetObject("Button44.Image"), System.Drawing.Image)
        Me.Button44.Location = New System.Drawing.Point(329, 30)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(26, 26)
        Me.Button44.TabIndex = 4
        Me.Button44.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(270, 64)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(59, 21)
        Me.TextBox7.TabIndex = 3
        Me.TextBox7.Text = "043000"
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(270, 33)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(59, 21)
        Me.TextBox8.TabIndex = 2
        Me.TextBox8.Text = "0430"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(41, 62)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(185, 20)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.Text = "User Define Length Setting:"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Checked = True
        Me.RadioButton8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(41, 34)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(166, 20)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Barcode Length Setting:"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(401, 345)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(102, 31)
        Me.Button35.TabIndex = 7
        Me.Button35.Text = "Default"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(208, 345)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(102, 31)
        Me.Button36.TabIndex = 6
        Me.Button36.Text = "Accept"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "NoGo.ico")
        Me.ImageList1.Images.SetKeyName(1, "ARW01DN.ICO")
        '
        'frmBarcode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(587, 462)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBarcode"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TabControl1.ResumeLayout(False)
        Me.tbCode39.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tb2of5.ResumeLayout(False)
        Me.tb2of5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tbCode128.ResumeLayout(False)
        Me.tbCode128.PerformLayout()
        Me.tbCode11.ResumeLayout(False)
        Me.tbCode11.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.tbCode93.ResumeLayout(False)
        Me.tbCode93.PerformLayout()
        Me.tbMSI.ResumeLayout(False)
        Me.tbMSI.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.tbCodabar.ResumeLayout(False)
        Me.tbCodabar.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.tbCode4.ResumeLayout(False)
        Me.tbCode4.PerformLayout()
        Me.tbEAN13.ResumeLayout(False)
        Me.tbEAN13.PerformLayout()
        Me.tbUPCA.ResumeLayout(False)
        Me.tbUPCA.PerformLayout()
        Me.tbEAN8.ResumeLayout(False)
        Me.tbEAN8.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.tbUPCE.ResumeLayout(False)
        Me.tbUPCE.PerformLayout()
        Me.tbISBN.ResumeLayout(False)
        Me.tbISBN.PerformLayout()
        Me.tbCodeID.ResumeLayout(False)
        Me.tbCodeID.PerformLayout()
        Me.tbWAND.ResumeLayout(False)
        Me.tbWAND.PerformLayout()
        Me.tb2of5IATA.ResumeLayout(False)
        Me.tb2of5IATA.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.tbMatrix2of5.ResumeLayout(False)
        Me.tbMatrix2of5.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.tbChinaPostage.ResumeLayout(False)
        Me.tbChinaPostage.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
End Class
