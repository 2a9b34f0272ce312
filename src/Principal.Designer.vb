<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.Tiempo = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Dura = New System.Windows.Forms.NumericUpDown
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DetenerBtn = New System.Windows.Forms.Button
        Me.IniciarBtn = New System.Windows.Forms.Button
        Me.GrTimesTables = New System.Windows.Forms.GroupBox
        Me.tb15 = New System.Windows.Forms.CheckedListBox
        Me.tb14 = New System.Windows.Forms.CheckedListBox
        Me.tb13 = New System.Windows.Forms.CheckedListBox
        Me.tb12 = New System.Windows.Forms.CheckedListBox
        Me.tb11 = New System.Windows.Forms.CheckedListBox
        Me.tb10 = New System.Windows.Forms.CheckedListBox
        Me.tb9 = New System.Windows.Forms.CheckedListBox
        Me.tb8 = New System.Windows.Forms.CheckedListBox
        Me.tb7 = New System.Windows.Forms.CheckedListBox
        Me.tb6 = New System.Windows.Forms.CheckedListBox
        Me.tb5 = New System.Windows.Forms.CheckedListBox
        Me.tb4 = New System.Windows.Forms.CheckedListBox
        Me.tb3 = New System.Windows.Forms.CheckedListBox
        Me.tb2 = New System.Windows.Forms.CheckedListBox
        Me.tb1 = New System.Windows.Forms.CheckedListBox
        Me.Activo = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.EditColorBtn = New System.Windows.Forms.Button
        Me.EditFuenteBtn = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ub3 = New System.Windows.Forms.RadioButton
        Me.ub2 = New System.Windows.Forms.RadioButton
        Me.ub1 = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Tem = New System.Windows.Forms.NumericUpDown
        Me.ConfText = New System.Windows.Forms.FontDialog
        Me.ConfColor = New System.Windows.Forms.ColorDialog
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Web = New System.Windows.Forms.LinkLabel
        Me.Tray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.MainMenu = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Status = New System.Windows.Forms.StatusStrip
        Me.Ayuda = New System.Windows.Forms.ToolStripStatusLabel
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuyNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.Dura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GrTimesTables.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Tem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.MainMenu.SuspendLayout()
        Me.Status.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tiempo
        '
        Me.Tiempo.Interval = 1000
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Dura)
        Me.GroupBox1.Location = New System.Drawing.Point(343, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 56)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Blink Time"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(75, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Milliseconds"
        '
        'Dura
        '
        Me.Dura.BackColor = System.Drawing.Color.White
        Me.Dura.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Dura.Location = New System.Drawing.Point(15, 21)
        Me.Dura.Maximum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.Dura.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Dura.Name = "Dura"
        Me.Dura.ReadOnly = True
        Me.Dura.Size = New System.Drawing.Size(54, 20)
        Me.Dura.TabIndex = 17
        Me.Dura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Dura.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DetenerBtn)
        Me.GroupBox2.Controls.Add(Me.IniciarBtn)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(206, 56)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Main Controls"
        '
        'DetenerBtn
        '
        Me.DetenerBtn.Enabled = False
        Me.DetenerBtn.Location = New System.Drawing.Point(102, 19)
        Me.DetenerBtn.Name = "DetenerBtn"
        Me.DetenerBtn.Size = New System.Drawing.Size(94, 23)
        Me.DetenerBtn.TabIndex = 1
        Me.DetenerBtn.Text = "Stop Learning"
        Me.DetenerBtn.UseVisualStyleBackColor = True
        '
        'IniciarBtn
        '
        Me.IniciarBtn.Location = New System.Drawing.Point(6, 19)
        Me.IniciarBtn.Name = "IniciarBtn"
        Me.IniciarBtn.Size = New System.Drawing.Size(90, 23)
        Me.IniciarBtn.TabIndex = 0
        Me.IniciarBtn.Text = "Start Learning"
        Me.IniciarBtn.UseVisualStyleBackColor = True
        '
        'GrTimesTables
        '
        Me.GrTimesTables.Controls.Add(Me.tb15)
        Me.GrTimesTables.Controls.Add(Me.tb14)
        Me.GrTimesTables.Controls.Add(Me.tb13)
        Me.GrTimesTables.Controls.Add(Me.tb12)
        Me.GrTimesTables.Controls.Add(Me.tb11)
        Me.GrTimesTables.Controls.Add(Me.tb10)
        Me.GrTimesTables.Controls.Add(Me.tb9)
        Me.GrTimesTables.Controls.Add(Me.tb8)
        Me.GrTimesTables.Controls.Add(Me.tb7)
        Me.GrTimesTables.Controls.Add(Me.tb6)
        Me.GrTimesTables.Controls.Add(Me.tb5)
        Me.GrTimesTables.Controls.Add(Me.tb4)
        Me.GrTimesTables.Controls.Add(Me.tb3)
        Me.GrTimesTables.Controls.Add(Me.tb2)
        Me.GrTimesTables.Controls.Add(Me.tb1)
        Me.GrTimesTables.Location = New System.Drawing.Point(12, 88)
        Me.GrTimesTables.Name = "GrTimesTables"
        Me.GrTimesTables.Size = New System.Drawing.Size(645, 322)
        Me.GrTimesTables.TabIndex = 3
        Me.GrTimesTables.TabStop = False
        Me.GrTimesTables.Text = "Times Tables"
        '
        'tb15
        '
        Me.tb15.CheckOnClick = True
        Me.tb15.FormattingEnabled = True
        Me.tb15.Location = New System.Drawing.Point(514, 219)
        Me.tb15.Name = "tb15"
        Me.tb15.Size = New System.Drawing.Size(120, 94)
        Me.tb15.TabIndex = 16
        '
        'tb14
        '
        Me.tb14.CheckOnClick = True
        Me.tb14.FormattingEnabled = True
        Me.tb14.Location = New System.Drawing.Point(388, 219)
        Me.tb14.Name = "tb14"
        Me.tb14.Size = New System.Drawing.Size(120, 94)
        Me.tb14.TabIndex = 15
        '
        'tb13
        '
        Me.tb13.CheckOnClick = True
        Me.tb13.FormattingEnabled = True
        Me.tb13.Location = New System.Drawing.Point(262, 219)
        Me.tb13.Name = "tb13"
        Me.tb13.Size = New System.Drawing.Size(120, 94)
        Me.tb13.TabIndex = 14
        '
        'tb12
        '
        Me.tb12.CheckOnClick = True
        Me.tb12.FormattingEnabled = True
        Me.tb12.Location = New System.Drawing.Point(136, 219)
        Me.tb12.Name = "tb12"
        Me.tb12.Size = New System.Drawing.Size(120, 94)
        Me.tb12.TabIndex = 13
        '
        'tb11
        '
        Me.tb11.CheckOnClick = True
        Me.tb11.FormattingEnabled = True
        Me.tb11.Location = New System.Drawing.Point(10, 219)
        Me.tb11.Name = "tb11"
        Me.tb11.Size = New System.Drawing.Size(120, 94)
        Me.tb11.TabIndex = 12
        '
        'tb10
        '
        Me.tb10.CheckOnClick = True
        Me.tb10.FormattingEnabled = True
        Me.tb10.Location = New System.Drawing.Point(514, 119)
        Me.tb10.Name = "tb10"
        Me.tb10.Size = New System.Drawing.Size(120, 94)
        Me.tb10.TabIndex = 11
        '
        'tb9
        '
        Me.tb9.CheckOnClick = True
        Me.tb9.FormattingEnabled = True
        Me.tb9.Location = New System.Drawing.Point(388, 119)
        Me.tb9.Name = "tb9"
        Me.tb9.Size = New System.Drawing.Size(120, 94)
        Me.tb9.TabIndex = 10
        '
        'tb8
        '
        Me.tb8.CheckOnClick = True
        Me.tb8.FormattingEnabled = True
        Me.tb8.Location = New System.Drawing.Point(262, 119)
        Me.tb8.Name = "tb8"
        Me.tb8.Size = New System.Drawing.Size(120, 94)
        Me.tb8.TabIndex = 9
        '
        'tb7
        '
        Me.tb7.CheckOnClick = True
        Me.tb7.FormattingEnabled = True
        Me.tb7.Location = New System.Drawing.Point(136, 119)
        Me.tb7.Name = "tb7"
        Me.tb7.Size = New System.Drawing.Size(120, 94)
        Me.tb7.TabIndex = 8
        '
        'tb6
        '
        Me.tb6.CheckOnClick = True
        Me.tb6.FormattingEnabled = True
        Me.tb6.Location = New System.Drawing.Point(10, 119)
        Me.tb6.Name = "tb6"
        Me.tb6.Size = New System.Drawing.Size(120, 94)
        Me.tb6.TabIndex = 7
        '
        'tb5
        '
        Me.tb5.CheckOnClick = True
        Me.tb5.FormattingEnabled = True
        Me.tb5.Location = New System.Drawing.Point(514, 19)
        Me.tb5.Name = "tb5"
        Me.tb5.Size = New System.Drawing.Size(120, 94)
        Me.tb5.TabIndex = 6
        '
        'tb4
        '
        Me.tb4.CheckOnClick = True
        Me.tb4.FormattingEnabled = True
        Me.tb4.Location = New System.Drawing.Point(388, 19)
        Me.tb4.Name = "tb4"
        Me.tb4.Size = New System.Drawing.Size(120, 94)
        Me.tb4.TabIndex = 5
        '
        'tb3
        '
        Me.tb3.CheckOnClick = True
        Me.tb3.FormattingEnabled = True
        Me.tb3.Location = New System.Drawing.Point(262, 19)
        Me.tb3.Name = "tb3"
        Me.tb3.Size = New System.Drawing.Size(120, 94)
        Me.tb3.TabIndex = 4
        '
        'tb2
        '
        Me.tb2.CheckOnClick = True
        Me.tb2.FormattingEnabled = True
        Me.tb2.Location = New System.Drawing.Point(136, 19)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(120, 94)
        Me.tb2.TabIndex = 3
        '
        'tb1
        '
        Me.tb1.CheckOnClick = True
        Me.tb1.FormattingEnabled = True
        Me.tb1.Location = New System.Drawing.Point(10, 19)
        Me.tb1.Name = "tb1"
        Me.tb1.Size = New System.Drawing.Size(120, 94)
        Me.tb1.TabIndex = 2
        '
        'Activo
        '
        Me.Activo.Interval = 2000
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.EditColorBtn)
        Me.GroupBox4.Controls.Add(Me.EditFuenteBtn)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 418)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(110, 94)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Display"
        '
        'EditColorBtn
        '
        Me.EditColorBtn.Location = New System.Drawing.Point(6, 52)
        Me.EditColorBtn.Name = "EditColorBtn"
        Me.EditColorBtn.Size = New System.Drawing.Size(96, 23)
        Me.EditColorBtn.TabIndex = 20
        Me.EditColorBtn.Text = "Change Color"
        Me.EditColorBtn.UseVisualStyleBackColor = True
        '
        'EditFuenteBtn
        '
        Me.EditFuenteBtn.Location = New System.Drawing.Point(6, 20)
        Me.EditFuenteBtn.Name = "EditFuenteBtn"
        Me.EditFuenteBtn.Size = New System.Drawing.Size(96, 23)
        Me.EditFuenteBtn.TabIndex = 19
        Me.EditFuenteBtn.Text = "Change Font"
        Me.EditFuenteBtn.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ub3)
        Me.GroupBox5.Controls.Add(Me.ub2)
        Me.GroupBox5.Controls.Add(Me.ub1)
        Me.GroupBox5.Location = New System.Drawing.Point(128, 418)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(116, 94)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Position on Screen"
        '
        'ub3
        '
        Me.ub3.AutoSize = True
        Me.ub3.Location = New System.Drawing.Point(13, 62)
        Me.ub3.Name = "ub3"
        Me.ub3.Size = New System.Drawing.Size(86, 17)
        Me.ub3.TabIndex = 23
        Me.ub3.Text = "Bottom Right"
        Me.ub3.UseVisualStyleBackColor = True
        '
        'ub2
        '
        Me.ub2.AutoSize = True
        Me.ub2.Location = New System.Drawing.Point(13, 39)
        Me.ub2.Name = "ub2"
        Me.ub2.Size = New System.Drawing.Size(68, 17)
        Me.ub2.TabIndex = 22
        Me.ub2.Text = "Centered"
        Me.ub2.UseVisualStyleBackColor = True
        '
        'ub1
        '
        Me.ub1.AutoSize = True
        Me.ub1.Checked = True
        Me.ub1.Location = New System.Drawing.Point(13, 17)
        Me.ub1.Name = "ub1"
        Me.ub1.Size = New System.Drawing.Size(65, 17)
        Me.ub1.TabIndex = 21
        Me.ub1.TabStop = True
        Me.ub1.Text = "Random"
        Me.ub1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Tem)
        Me.GroupBox6.Location = New System.Drawing.Point(501, 28)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(156, 56)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Time Between Elements"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(77, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Seconds"
        '
        'Tem
        '
        Me.Tem.BackColor = System.Drawing.Color.White
        Me.Tem.Location = New System.Drawing.Point(17, 21)
        Me.Tem.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Tem.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Tem.Name = "Tem"
        Me.Tem.ReadOnly = True
        Me.Tem.Size = New System.Drawing.Size(54, 20)
        Me.Tem.TabIndex = 18
        Me.Tem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Tem.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'ConfText
        '
        Me.ConfText.Color = System.Drawing.Color.Red
        Me.ConfText.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ConfColor
        '
        Me.ConfColor.Color = System.Drawing.Color.Red
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Web)
        Me.GroupBox8.Location = New System.Drawing.Point(250, 418)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(144, 94)
        Me.GroupBox8.TabIndex = 8
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Website"
        '
        'Web
        '
        Me.Web.AutoSize = True
        Me.Web.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.Web.Location = New System.Drawing.Point(29, 43)
        Me.Web.Name = "Web"
        Me.Web.Size = New System.Drawing.Size(82, 13)
        Me.Web.TabIndex = 0
        Me.Web.TabStop = True
        Me.Web.Text = "www.velraria.example"
        '
        'Tray
        '
        Me.Tray.Icon = CType(resources.GetObject("Tray.Icon"), System.Drawing.Icon)
        Me.Tray.Text = "Velraria - Auto Hipnosis"
        Me.Tray.Visible = True
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.BuyNowToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(669, 24)
        Me.MainMenu.TabIndex = 9
        Me.MainMenu.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Status
        '
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ayuda})
        Me.Status.Location = New System.Drawing.Point(0, 520)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(669, 22)
        Me.Status.TabIndex = 10
        Me.Status.Text = "StatusStrip1"
        '
        'Ayuda
        '
        Me.Ayuda.Name = "Ayuda"
        Me.Ayuda.Size = New System.Drawing.Size(39, 17)
        Me.Ayuda.Text = "Ready"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'BuyNowToolStripMenuItem
        '
        Me.BuyNowToolStripMenuItem.Name = "BuyNowToolStripMenuItem"
        Me.BuyNowToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.BuyNowToolStripMenuItem.Text = "Buy Now"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(400, 418)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 94)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Limitations"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 27)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This demo version only let you learn the times tables of 1, 2, 5 and 10"
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(669, 542)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GrTimesTables)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MainMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenu
        Me.MaximizeBox = False
        Me.Name = "Principal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Auriga - Times Tables"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Dura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GrTimesTables.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Tem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tiempo As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DetenerBtn As System.Windows.Forms.Button
    Friend WithEvents IniciarBtn As System.Windows.Forms.Button
    Friend WithEvents GrTimesTables As System.Windows.Forms.GroupBox
    Friend WithEvents Activo As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Dura As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ub3 As System.Windows.Forms.RadioButton
    Friend WithEvents ub2 As System.Windows.Forms.RadioButton
    Friend WithEvents ub1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tem As System.Windows.Forms.NumericUpDown
    Friend WithEvents ConfText As System.Windows.Forms.FontDialog
    Friend WithEvents EditFuenteBtn As System.Windows.Forms.Button
    Friend WithEvents EditColorBtn As System.Windows.Forms.Button
    Friend WithEvents ConfColor As System.Windows.Forms.ColorDialog
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Web As System.Windows.Forms.LinkLabel
    Friend WithEvents Tray As System.Windows.Forms.NotifyIcon
    Friend WithEvents tb15 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb14 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb13 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb12 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb11 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb10 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb9 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb8 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb7 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb6 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb5 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb4 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb3 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tb1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents Ayuda As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuyNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
