<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Focuser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Focuser))
        Me.timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SelectedSerial = New System.IO.Ports.SerialPort(Me.components)
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.SetPoint8Btn = New System.Windows.Forms.Button()
        Me.StoreButton = New System.Windows.Forms.CheckBox()
        Me.SetPoint7Btn = New System.Windows.Forms.Button()
        Me.button_lp = New System.Windows.Forms.Button()
        Me.SetPoint6Btn = New System.Windows.Forms.Button()
        Me.Goto1 = New System.Windows.Forms.Button()
        Me.SetPoint5Btn = New System.Windows.Forms.Button()
        Me.button_mp = New System.Windows.Forms.Button()
        Me.SetPoint4Btn = New System.Windows.Forms.Button()
        Me.GotoText1 = New System.Windows.Forms.TextBox()
        Me.SetPoint3Btn = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SetPoint2Btn = New System.Windows.Forms.Button()
        Me.button_sp = New System.Windows.Forms.Button()
        Me.SetPoint1Btn = New System.Windows.Forms.Button()
        Me.button_zero = New System.Windows.Forms.Button()
        Me.button_ln = New System.Windows.Forms.Button()
        Me.Button_tp = New System.Windows.Forms.Button()
        Me.button_mn = New System.Windows.Forms.Button()
        Me.button_sn = New System.Windows.Forms.Button()
        Me.Button_tn = New System.Windows.Forms.Button()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.ghostBox1 = New System.Windows.Forms.CheckBox()
        Me.StopButton = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.topBox1 = New System.Windows.Forms.CheckBox()
        Me.TempText = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.connect_button = New System.Windows.Forms.Button()
        Me.SerialListBox = New System.Windows.Forms.ComboBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BN1 = New System.Windows.Forms.Button()
        Me.BN5 = New System.Windows.Forms.Button()
        Me.Goto2 = New System.Windows.Forms.Button()
        Me.BN10 = New System.Windows.Forms.Button()
        Me.BN15 = New System.Windows.Forms.Button()
        Me.GotoText2 = New System.Windows.Forms.TextBox()
        Me.BN45 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.BP15 = New System.Windows.Forms.Button()
        Me.BP45 = New System.Windows.Forms.Button()
        Me.BP1 = New System.Windows.Forms.Button()
        Me.BP5 = New System.Windows.Forms.Button()
        Me.BP10 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.SerialDataBox = New System.Windows.Forms.TextBox()
        Me.ParamBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'timer1
        '
        Me.timer1.Interval = 500
        '
        'SelectedSerial
        '
        Me.SelectedSerial.ReadTimeout = 2000
        Me.SelectedSerial.WriteTimeout = 2000
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "txt"
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(244, 572)
        Me.TabControl1.TabIndex = 12
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(236, 546)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Focuser"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel7, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel6, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TempText, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox2, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel8, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel9, 2, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 388.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(230, 540)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 96)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(92, 388)
        Me.Panel7.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.SetPoint8Btn, 0, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.StoreButton, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.SetPoint7Btn, 0, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.button_lp, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.SetPoint6Btn, 0, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Goto1, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.SetPoint5Btn, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.button_mp, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.SetPoint4Btn, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.GotoText1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.SetPoint3Btn, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.TextBox1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.SetPoint2Btn, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.button_sp, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.SetPoint1Btn, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.button_zero, 1, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.button_ln, 1, 11)
        Me.TableLayoutPanel4.Controls.Add(Me.Button_tp, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.button_mn, 1, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.button_sn, 1, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Button_tn, 1, 8)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 12
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(88, 384)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'SetPoint8Btn
        '
        Me.SetPoint8Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SetPoint8Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SetPoint8Btn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPoint8Btn.Location = New System.Drawing.Point(1, 353)
        Me.SetPoint8Btn.Margin = New System.Windows.Forms.Padding(1)
        Me.SetPoint8Btn.Name = "SetPoint8Btn"
        Me.SetPoint8Btn.Size = New System.Drawing.Size(42, 30)
        Me.SetPoint8Btn.TabIndex = 73
        Me.SetPoint8Btn.Text = "SP 8"
        Me.SetPoint8Btn.UseVisualStyleBackColor = True
        '
        'StoreButton
        '
        Me.StoreButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.StoreButton.AutoSize = True
        Me.StoreButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StoreButton.Location = New System.Drawing.Point(1, 97)
        Me.StoreButton.Margin = New System.Windows.Forms.Padding(1)
        Me.StoreButton.Name = "StoreButton"
        Me.StoreButton.Size = New System.Drawing.Size(42, 30)
        Me.StoreButton.TabIndex = 65
        Me.StoreButton.Text = "Store"
        Me.StoreButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StoreButton.UseVisualStyleBackColor = True
        '
        'SetPoint7Btn
        '
        Me.SetPoint7Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SetPoint7Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SetPoint7Btn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPoint7Btn.Location = New System.Drawing.Point(1, 321)
        Me.SetPoint7Btn.Margin = New System.Windows.Forms.Padding(1)
        Me.SetPoint7Btn.Name = "SetPoint7Btn"
        Me.SetPoint7Btn.Size = New System.Drawing.Size(42, 30)
        Me.SetPoint7Btn.TabIndex = 72
        Me.SetPoint7Btn.Text = "SP 7"
        Me.SetPoint7Btn.UseVisualStyleBackColor = True
        '
        'button_lp
        '
        Me.button_lp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.button_lp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.button_lp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_lp.Location = New System.Drawing.Point(45, 97)
        Me.button_lp.Margin = New System.Windows.Forms.Padding(1)
        Me.button_lp.Name = "button_lp"
        Me.button_lp.Size = New System.Drawing.Size(42, 30)
        Me.button_lp.TabIndex = 56
        Me.button_lp.Text = "+ 1000"
        Me.button_lp.UseVisualStyleBackColor = True
        '
        'SetPoint6Btn
        '
        Me.SetPoint6Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SetPoint6Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SetPoint6Btn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPoint6Btn.Location = New System.Drawing.Point(1, 289)
        Me.SetPoint6Btn.Margin = New System.Windows.Forms.Padding(1)
        Me.SetPoint6Btn.Name = "SetPoint6Btn"
        Me.SetPoint6Btn.Size = New System.Drawing.Size(42, 30)
        Me.SetPoint6Btn.TabIndex = 71
        Me.SetPoint6Btn.Text = "SP 6"
        Me.SetPoint6Btn.UseVisualStyleBackColor = True
        '
        'Goto1
        '
        Me.Goto1.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel4.SetColumnSpan(Me.Goto1, 2)
        Me.Goto1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Goto1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Goto1.Location = New System.Drawing.Point(2, 66)
        Me.Goto1.Margin = New System.Windows.Forms.Padding(2)
        Me.Goto1.Name = "Goto1"
        Me.Goto1.Size = New System.Drawing.Size(84, 28)
        Me.Goto1.TabIndex = 55
        Me.Goto1.Text = "GOTO"
        Me.Goto1.UseVisualStyleBackColor = False
        '
        'SetPoint5Btn
        '
        Me.SetPoint5Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SetPoint5Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SetPoint5Btn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPoint5Btn.Location = New System.Drawing.Point(1, 257)
        Me.SetPoint5Btn.Margin = New System.Windows.Forms.Padding(1)
        Me.SetPoint5Btn.Name = "SetPoint5Btn"
        Me.SetPoint5Btn.Size = New System.Drawing.Size(42, 30)
        Me.SetPoint5Btn.TabIndex = 70
        Me.SetPoint5Btn.Text = "SP 5"
        Me.SetPoint5Btn.UseVisualStyleBackColor = True
        '
        'button_mp
        '
        Me.button_mp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.button_mp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.button_mp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_mp.Location = New System.Drawing.Point(45, 129)
        Me.button_mp.Margin = New System.Windows.Forms.Padding(1)
        Me.button_mp.Name = "button_mp"
        Me.button_mp.Size = New System.Drawing.Size(42, 30)
        Me.button_mp.TabIndex = 57
        Me.button_mp.Text = "+ 100"
        Me.button_mp.UseVisualStyleBackColor = True
        '
        'SetPoint4Btn
        '
        Me.SetPoint4Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SetPoint4Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SetPoint4Btn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPoint4Btn.Location = New System.Drawing.Point(1, 225)
        Me.SetPoint4Btn.Margin = New System.Windows.Forms.Padding(1)
        Me.SetPoint4Btn.Name = "SetPoint4Btn"
        Me.SetPoint4Btn.Size = New System.Drawing.Size(42, 30)
        Me.SetPoint4Btn.TabIndex = 69
        Me.SetPoint4Btn.Text = "SP 4"
        Me.SetPoint4Btn.UseVisualStyleBackColor = True
        '
        'GotoText1
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.GotoText1, 2)
        Me.GotoText1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GotoText1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GotoText1.Location = New System.Drawing.Point(3, 35)
        Me.GotoText1.Name = "GotoText1"
        Me.GotoText1.Size = New System.Drawing.Size(82, 22)
        Me.GotoText1.TabIndex = 54
        Me.GotoText1.Text = "0"
        Me.GotoText1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SetPoint3Btn
        '
        Me.SetPoint3Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SetPoint3Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SetPoint3Btn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPoint3Btn.Location = New System.Drawing.Point(1, 193)
        Me.SetPoint3Btn.Margin = New System.Windows.Forms.Padding(1)
        Me.SetPoint3Btn.Name = "SetPoint3Btn"
        Me.SetPoint3Btn.Size = New System.Drawing.Size(42, 30)
        Me.SetPoint3Btn.TabIndex = 68
        Me.SetPoint3Btn.Text = "SP 3"
        Me.SetPoint3Btn.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel4.SetColumnSpan(Me.TextBox1, 2)
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(3, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(82, 26)
        Me.TextBox1.TabIndex = 53
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "NO DATA"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SetPoint2Btn
        '
        Me.SetPoint2Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SetPoint2Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SetPoint2Btn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPoint2Btn.Location = New System.Drawing.Point(1, 161)
        Me.SetPoint2Btn.Margin = New System.Windows.Forms.Padding(1)
        Me.SetPoint2Btn.Name = "SetPoint2Btn"
        Me.SetPoint2Btn.Size = New System.Drawing.Size(42, 30)
        Me.SetPoint2Btn.TabIndex = 67
        Me.SetPoint2Btn.Text = "SP 2"
        Me.SetPoint2Btn.UseVisualStyleBackColor = True
        '
        'button_sp
        '
        Me.button_sp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.button_sp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.button_sp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_sp.Location = New System.Drawing.Point(45, 161)
        Me.button_sp.Margin = New System.Windows.Forms.Padding(1)
        Me.button_sp.Name = "button_sp"
        Me.button_sp.Size = New System.Drawing.Size(42, 30)
        Me.button_sp.TabIndex = 58
        Me.button_sp.Text = "+ 10"
        Me.button_sp.UseVisualStyleBackColor = True
        '
        'SetPoint1Btn
        '
        Me.SetPoint1Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SetPoint1Btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SetPoint1Btn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPoint1Btn.Location = New System.Drawing.Point(1, 129)
        Me.SetPoint1Btn.Margin = New System.Windows.Forms.Padding(1)
        Me.SetPoint1Btn.Name = "SetPoint1Btn"
        Me.SetPoint1Btn.Size = New System.Drawing.Size(42, 30)
        Me.SetPoint1Btn.TabIndex = 66
        Me.SetPoint1Btn.Text = "SP 1"
        Me.SetPoint1Btn.UseVisualStyleBackColor = True
        '
        'button_zero
        '
        Me.button_zero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.button_zero.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_zero.Location = New System.Drawing.Point(45, 225)
        Me.button_zero.Margin = New System.Windows.Forms.Padding(1)
        Me.button_zero.Name = "button_zero"
        Me.button_zero.Size = New System.Drawing.Size(42, 30)
        Me.button_zero.TabIndex = 59
        Me.button_zero.Text = "NULL"
        Me.button_zero.UseVisualStyleBackColor = True
        '
        'button_ln
        '
        Me.button_ln.Dock = System.Windows.Forms.DockStyle.Fill
        Me.button_ln.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.button_ln.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_ln.Location = New System.Drawing.Point(45, 353)
        Me.button_ln.Margin = New System.Windows.Forms.Padding(1)
        Me.button_ln.Name = "button_ln"
        Me.button_ln.Size = New System.Drawing.Size(42, 30)
        Me.button_ln.TabIndex = 62
        Me.button_ln.Text = "-  1000"
        Me.button_ln.UseVisualStyleBackColor = True
        '
        'Button_tp
        '
        Me.Button_tp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_tp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_tp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_tp.Location = New System.Drawing.Point(45, 193)
        Me.Button_tp.Margin = New System.Windows.Forms.Padding(1)
        Me.Button_tp.Name = "Button_tp"
        Me.Button_tp.Size = New System.Drawing.Size(42, 30)
        Me.Button_tp.TabIndex = 63
        Me.Button_tp.Text = "+ 1"
        Me.Button_tp.UseVisualStyleBackColor = True
        '
        'button_mn
        '
        Me.button_mn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.button_mn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.button_mn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_mn.Location = New System.Drawing.Point(45, 321)
        Me.button_mn.Margin = New System.Windows.Forms.Padding(1)
        Me.button_mn.Name = "button_mn"
        Me.button_mn.Size = New System.Drawing.Size(42, 30)
        Me.button_mn.TabIndex = 61
        Me.button_mn.Text = "-  100"
        Me.button_mn.UseVisualStyleBackColor = True
        '
        'button_sn
        '
        Me.button_sn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.button_sn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.button_sn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_sn.Location = New System.Drawing.Point(45, 289)
        Me.button_sn.Margin = New System.Windows.Forms.Padding(1)
        Me.button_sn.Name = "button_sn"
        Me.button_sn.Size = New System.Drawing.Size(42, 30)
        Me.button_sn.TabIndex = 60
        Me.button_sn.Text = "-  10"
        Me.button_sn.UseVisualStyleBackColor = True
        '
        'Button_tn
        '
        Me.Button_tn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_tn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_tn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_tn.Location = New System.Drawing.Point(45, 257)
        Me.Button_tn.Margin = New System.Windows.Forms.Padding(1)
        Me.Button_tn.Name = "Button_tn"
        Me.Button_tn.Size = New System.Drawing.Size(42, 30)
        Me.Button_tn.TabIndex = 64
        Me.Button_tn.Text = "-  1"
        Me.Button_tn.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ghostBox1, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.StopButton, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.topBox1, 0, 6)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(92, 96)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 12
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(46, 388)
        Me.TableLayoutPanel6.TabIndex = 11
        '
        'ghostBox1
        '
        Me.ghostBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ghostBox1.AutoSize = True
        Me.ghostBox1.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ghostBox1.Location = New System.Drawing.Point(3, 131)
        Me.ghostBox1.Name = "ghostBox1"
        Me.TableLayoutPanel6.SetRowSpan(Me.ghostBox1, 2)
        Me.ghostBox1.Size = New System.Drawing.Size(39, 31)
        Me.ghostBox1.TabIndex = 31
        Me.ghostBox1.Text = "Ghost"
        Me.ghostBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ghostBox1.UseVisualStyleBackColor = True
        '
        'StopButton
        '
        Me.StopButton.BackColor = System.Drawing.Color.Red
        Me.StopButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StopButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopButton.ForeColor = System.Drawing.Color.White
        Me.StopButton.Location = New System.Drawing.Point(1, 65)
        Me.StopButton.Margin = New System.Windows.Forms.Padding(1)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(44, 30)
        Me.StopButton.TabIndex = 30
        Me.StopButton.Text = "STOP"
        Me.StopButton.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "NEW"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "POS"
        '
        'topBox1
        '
        Me.topBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.topBox1.AutoSize = True
        Me.topBox1.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.topBox1.Location = New System.Drawing.Point(8, 195)
        Me.topBox1.Name = "topBox1"
        Me.TableLayoutPanel6.SetRowSpan(Me.topBox1, 2)
        Me.topBox1.Size = New System.Drawing.Size(30, 31)
        Me.topBox1.TabIndex = 32
        Me.topBox1.Text = "Top"
        Me.topBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.topBox1.UseVisualStyleBackColor = True
        '
        'TempText
        '
        Me.TempText.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel3.SetColumnSpan(Me.TempText, 3)
        Me.TempText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TempText.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempText.ForeColor = System.Drawing.Color.Cyan
        Me.TempText.Location = New System.Drawing.Point(3, 67)
        Me.TempText.Name = "TempText"
        Me.TempText.ReadOnly = True
        Me.TempText.Size = New System.Drawing.Size(224, 26)
        Me.TempText.TabIndex = 10
        Me.TempText.TabStop = False
        Me.TempText.Text = "XXXX"
        Me.TempText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel3.SetColumnSpan(Me.PictureBox2, 3)
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = My.Resources.Resources.dorvitra_glow_small1
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(224, 58)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'Panel8
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.Panel8, 3)
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Controls.Add(Me.RefreshButton)
        Me.Panel8.Controls.Add(Me.connect_button)
        Me.Panel8.Controls.Add(Me.SerialListBox)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 484)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(230, 56)
        Me.Panel8.TabIndex = 16
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(5, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(26, 13)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Port"
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(93, 1)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(132, 26)
        Me.RefreshButton.TabIndex = 13
        Me.RefreshButton.Text = "REFRESH"
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'connect_button
        '
        Me.connect_button.Location = New System.Drawing.Point(94, 27)
        Me.connect_button.Name = "connect_button"
        Me.connect_button.Size = New System.Drawing.Size(131, 26)
        Me.connect_button.TabIndex = 12
        Me.connect_button.Text = "CONNECT"
        Me.connect_button.UseVisualStyleBackColor = True
        '
        'SerialListBox
        '
        Me.SerialListBox.FormattingEnabled = True
        Me.SerialListBox.Location = New System.Drawing.Point(3, 31)
        Me.SerialListBox.Name = "SerialListBox"
        Me.SerialListBox.Size = New System.Drawing.Size(83, 21)
        Me.SerialListBox.TabIndex = 13
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(138, 96)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(92, 388)
        Me.Panel9.TabIndex = 19
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Button2, 0, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.BN1, 0, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.BN5, 0, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Goto2, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.BN10, 0, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.BN15, 0, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.GotoText2, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.BN45, 0, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.TextBox2, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.BP15, 1, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.BP45, 1, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.BP1, 1, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.BP5, 1, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.BP10, 1, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.PictureBox1, 0, 3)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 12
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(88, 384)
        Me.TableLayoutPanel5.TabIndex = 19
        '
        'Button2
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.Button2, 2)
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(1, 353)
        Me.Button2.Margin = New System.Windows.Forms.Padding(1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 30)
        Me.Button2.TabIndex = 75
        Me.Button2.Text = "NULL"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BN1
        '
        Me.BN1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BN1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BN1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BN1.Location = New System.Drawing.Point(1, 321)
        Me.BN1.Margin = New System.Windows.Forms.Padding(1)
        Me.BN1.Name = "BN1"
        Me.BN1.Size = New System.Drawing.Size(42, 30)
        Me.BN1.TabIndex = 72
        Me.BN1.Text = "-1"
        Me.BN1.UseVisualStyleBackColor = True
        '
        'BN5
        '
        Me.BN5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BN5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BN5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BN5.Location = New System.Drawing.Point(1, 289)
        Me.BN5.Margin = New System.Windows.Forms.Padding(1)
        Me.BN5.Name = "BN5"
        Me.BN5.Size = New System.Drawing.Size(42, 30)
        Me.BN5.TabIndex = 71
        Me.BN5.Text = "-5"
        Me.BN5.UseVisualStyleBackColor = True
        '
        'Goto2
        '
        Me.Goto2.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel5.SetColumnSpan(Me.Goto2, 2)
        Me.Goto2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Goto2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Goto2.Location = New System.Drawing.Point(2, 66)
        Me.Goto2.Margin = New System.Windows.Forms.Padding(2)
        Me.Goto2.Name = "Goto2"
        Me.Goto2.Size = New System.Drawing.Size(84, 28)
        Me.Goto2.TabIndex = 55
        Me.Goto2.Text = "GOTO"
        Me.Goto2.UseVisualStyleBackColor = False
        '
        'BN10
        '
        Me.BN10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BN10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BN10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BN10.Location = New System.Drawing.Point(1, 257)
        Me.BN10.Margin = New System.Windows.Forms.Padding(1)
        Me.BN10.Name = "BN10"
        Me.BN10.Size = New System.Drawing.Size(42, 30)
        Me.BN10.TabIndex = 70
        Me.BN10.Text = "-10"
        Me.BN10.UseVisualStyleBackColor = True
        '
        'BN15
        '
        Me.BN15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BN15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BN15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BN15.Location = New System.Drawing.Point(1, 225)
        Me.BN15.Margin = New System.Windows.Forms.Padding(1)
        Me.BN15.Name = "BN15"
        Me.BN15.Size = New System.Drawing.Size(42, 30)
        Me.BN15.TabIndex = 69
        Me.BN15.Text = "-15"
        Me.BN15.UseVisualStyleBackColor = True
        '
        'GotoText2
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.GotoText2, 2)
        Me.GotoText2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GotoText2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GotoText2.Location = New System.Drawing.Point(3, 35)
        Me.GotoText2.Name = "GotoText2"
        Me.GotoText2.Size = New System.Drawing.Size(82, 22)
        Me.GotoText2.TabIndex = 54
        Me.GotoText2.Text = "0"
        Me.GotoText2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BN45
        '
        Me.BN45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BN45.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BN45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BN45.Location = New System.Drawing.Point(1, 193)
        Me.BN45.Margin = New System.Windows.Forms.Padding(1)
        Me.BN45.Name = "BN45"
        Me.BN45.Size = New System.Drawing.Size(42, 30)
        Me.BN45.TabIndex = 68
        Me.BN45.Text = "-45"
        Me.BN45.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel5.SetColumnSpan(Me.TextBox2, 2)
        Me.TextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(3, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(82, 26)
        Me.TextBox2.TabIndex = 53
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "NO DATA"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BP15
        '
        Me.BP15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BP15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP15.Location = New System.Drawing.Point(45, 225)
        Me.BP15.Margin = New System.Windows.Forms.Padding(1)
        Me.BP15.Name = "BP15"
        Me.BP15.Size = New System.Drawing.Size(42, 30)
        Me.BP15.TabIndex = 59
        Me.BP15.Text = "+15"
        Me.BP15.UseVisualStyleBackColor = True
        '
        'BP45
        '
        Me.BP45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BP45.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BP45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP45.Location = New System.Drawing.Point(45, 193)
        Me.BP45.Margin = New System.Windows.Forms.Padding(1)
        Me.BP45.Name = "BP45"
        Me.BP45.Size = New System.Drawing.Size(42, 30)
        Me.BP45.TabIndex = 63
        Me.BP45.Text = "+45"
        Me.BP45.UseVisualStyleBackColor = True
        '
        'BP1
        '
        Me.BP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BP1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BP1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP1.Location = New System.Drawing.Point(45, 321)
        Me.BP1.Margin = New System.Windows.Forms.Padding(1)
        Me.BP1.Name = "BP1"
        Me.BP1.Size = New System.Drawing.Size(42, 30)
        Me.BP1.TabIndex = 61
        Me.BP1.Text = "+1"
        Me.BP1.UseVisualStyleBackColor = True
        '
        'BP5
        '
        Me.BP5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BP5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BP5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP5.Location = New System.Drawing.Point(45, 289)
        Me.BP5.Margin = New System.Windows.Forms.Padding(1)
        Me.BP5.Name = "BP5"
        Me.BP5.Size = New System.Drawing.Size(42, 30)
        Me.BP5.TabIndex = 60
        Me.BP5.Text = "+5"
        Me.BP5.UseVisualStyleBackColor = True
        '
        'BP10
        '
        Me.BP10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BP10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BP10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP10.Location = New System.Drawing.Point(45, 257)
        Me.BP10.Margin = New System.Windows.Forms.Padding(1)
        Me.BP10.Name = "BP10"
        Me.BP10.Size = New System.Drawing.Size(42, 30)
        Me.BP10.TabIndex = 64
        Me.BP10.Text = "+10"
        Me.BP10.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel5.SetColumnSpan(Me.PictureBox1, 2)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 104)
        Me.PictureBox1.Name = "PictureBox1"
        Me.TableLayoutPanel5.SetRowSpan(Me.PictureBox1, 3)
        Me.PictureBox1.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(236, 546)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Config"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Button1, 4, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Button3, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button16, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.SerialDataBox, 0, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.ParamBox, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel6, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDown6, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.NumericUpDown7, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox1, 2, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 14
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(230, 540)
        Me.TableLayoutPanel2.TabIndex = 12
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(186, 363)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 24)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Send"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(140, 2)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(42, 26)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(94, 2)
        Me.Button16.Margin = New System.Windows.Forms.Padding(2)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(42, 26)
        Me.Button16.TabIndex = 31
        Me.Button16.Text = "Load"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'SerialDataBox
        '
        Me.SerialDataBox.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel2.SetColumnSpan(Me.SerialDataBox, 5)
        Me.SerialDataBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SerialDataBox.Location = New System.Drawing.Point(3, 393)
        Me.SerialDataBox.Multiline = True
        Me.SerialDataBox.Name = "SerialDataBox"
        Me.SerialDataBox.Size = New System.Drawing.Size(224, 144)
        Me.SerialDataBox.TabIndex = 40
        '
        'ParamBox
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.ParamBox, 4)
        Me.ParamBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ParamBox.Location = New System.Drawing.Point(3, 363)
        Me.ParamBox.Name = "ParamBox"
        Me.ParamBox.Size = New System.Drawing.Size(178, 20)
        Me.ParamBox.TabIndex = 42
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 30)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Config File:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label9, 2)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(3, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 30)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "MOTOR 1"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.RadioButton7)
        Me.Panel1.Controls.Add(Me.RadioButton6)
        Me.Panel1.Controls.Add(Me.RadioButton5)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 63)
        Me.Panel1.Name = "Panel1"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel1, 5)
        Me.Panel1.Size = New System.Drawing.Size(86, 144)
        Me.Panel1.TabIndex = 44
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(7, 114)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton7.TabIndex = 5
        Me.RadioButton7.Text = "15 PPS"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(7, 91)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton6.TabIndex = 4
        Me.RadioButton6.Text = "30 PPS"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(7, 68)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton5.TabIndex = 3
        Me.RadioButton5.Text = "60 PPS"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(7, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "125 PPS"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(7, 21)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "250 PPS"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "SPEED"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel2, 2)
        Me.Panel2.Controls.Add(Me.RadioButton3)
        Me.Panel2.Controls.Add(Me.RadioButton4)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 213)
        Me.Panel2.Name = "Panel2"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel2, 3)
        Me.Panel2.Size = New System.Drawing.Size(86, 84)
        Me.Panel2.TabIndex = 45
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(7, 45)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "HALF"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(7, 21)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "FULL"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "STEPS"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel3, 2)
        Me.Panel3.Controls.Add(Me.NumericUpDown4)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 303)
        Me.Panel3.Name = "Panel3"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel3, 2)
        Me.Panel3.Size = New System.Drawing.Size(86, 54)
        Me.Panel3.TabIndex = 55
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.DecimalPlaces = 3
        Me.NumericUpDown4.Location = New System.Drawing.Point(3, 27)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(76, 20)
        Me.NumericUpDown4.TabIndex = 57
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 13)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "SCALE"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label11, 2)
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(141, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 30)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "MOTOR 2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel4, 2)
        Me.Panel4.Controls.Add(Me.RadioButton8)
        Me.Panel4.Controls.Add(Me.RadioButton9)
        Me.Panel4.Controls.Add(Me.RadioButton10)
        Me.Panel4.Controls.Add(Me.RadioButton11)
        Me.Panel4.Controls.Add(Me.RadioButton12)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(141, 63)
        Me.Panel4.Name = "Panel4"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel4, 5)
        Me.Panel4.Size = New System.Drawing.Size(86, 144)
        Me.Panel4.TabIndex = 56
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(7, 114)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton8.TabIndex = 5
        Me.RadioButton8.Text = "15 PPS"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(7, 91)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton9.TabIndex = 4
        Me.RadioButton9.Text = "30 PPS"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(7, 68)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton10.TabIndex = 3
        Me.RadioButton10.Text = "60 PPS"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(7, 45)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton11.TabIndex = 2
        Me.RadioButton11.Text = "125 PPS"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Checked = True
        Me.RadioButton12.Location = New System.Drawing.Point(7, 21)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton12.TabIndex = 1
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "250 PPS"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(4, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "SPEED"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel5, 2)
        Me.Panel5.Controls.Add(Me.RadioButton13)
        Me.Panel5.Controls.Add(Me.RadioButton14)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(141, 213)
        Me.Panel5.Name = "Panel5"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel5, 3)
        Me.Panel5.Size = New System.Drawing.Size(86, 84)
        Me.Panel5.TabIndex = 57
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(7, 45)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton13.TabIndex = 2
        Me.RadioButton13.Text = "HALF"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Checked = True
        Me.RadioButton14.Location = New System.Drawing.Point(7, 21)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton14.TabIndex = 1
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "FULL"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "STEPS"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel6, 2)
        Me.Panel6.Controls.Add(Me.NumericUpDown5)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(141, 303)
        Me.Panel6.Name = "Panel6"
        Me.TableLayoutPanel2.SetRowSpan(Me.Panel6, 2)
        Me.Panel6.Size = New System.Drawing.Size(86, 54)
        Me.Panel6.TabIndex = 59
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.DecimalPlaces = 3
        Me.NumericUpDown5.Location = New System.Drawing.Point(4, 27)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(75, 20)
        Me.NumericUpDown5.TabIndex = 56
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(18, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 13)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "SCALE"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Lime
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(3, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "G"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown1.Location = New System.Drawing.Point(3, 49)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDown1.TabIndex = 46
        Me.NumericUpDown1.Value = New Decimal(New Integer() {31, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Red
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(3, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "R"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Blue
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(3, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 13)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "B"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown3.Location = New System.Drawing.Point(4, 127)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDown3.TabIndex = 48
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown2.Location = New System.Drawing.Point(3, 88)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDown2.TabIndex = 47
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Location = New System.Drawing.Point(95, 333)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(40, 18)
        Me.NumericUpDown6.TabIndex = 60
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown6.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Location = New System.Drawing.Point(95, 273)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(40, 18)
        Me.NumericUpDown7.TabIndex = 61
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown7.Value = New Decimal(New Integer() {200, 0, 0, -2147483648})
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(101, 257)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 13)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = "MIN"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(100, 317)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 63
        Me.Label16.Text = "MAX"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(92, 30)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.SetRowSpan(Me.GroupBox1, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(46, 150)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "LED"
        '
        'Focuser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(244, 572)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(500, 800)
        Me.MinimizeBox = False
        Me.Name = "Focuser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZenleNo"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GotoText1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents SelectedSerial As System.IO.Ports.SerialPort
    Friend WithEvents SerialDataBox As System.Windows.Forms.TextBox
    Friend WithEvents SerialListBox As System.Windows.Forms.ComboBox
    Friend WithEvents SetPoint2Btn As System.Windows.Forms.Button
    Friend WithEvents SetPoint3Btn As System.Windows.Forms.Button
    Friend WithEvents SetPoint4Btn As System.Windows.Forms.Button
    Friend WithEvents SetPoint5Btn As System.Windows.Forms.Button
    Friend WithEvents SetPoint6Btn As System.Windows.Forms.Button
    Friend WithEvents SetPoint7Btn As System.Windows.Forms.Button
    Friend WithEvents SetPoint8Btn As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TempText As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents button_lp As System.Windows.Forms.Button
    Friend WithEvents button_mp As System.Windows.Forms.Button
    Friend WithEvents button_sp As System.Windows.Forms.Button
    Friend WithEvents connect_button As System.Windows.Forms.Button
    Friend WithEvents timer1 As System.Windows.Forms.Timer
End Class
