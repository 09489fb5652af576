<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OptionsForm))
        Me.hodiny = New System.Windows.Forms.GroupBox
        Me.btnPointsColor = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSpeed = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtbRadius = New System.Windows.Forms.TextBox
        Me.lblaRadius = New System.Windows.Forms.Label
        Me.txtaRadius = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbTickPlay = New System.Windows.Forms.CheckBox
        Me.txtTick = New System.Windows.Forms.TextBox
        Me.rbcela = New System.Windows.Forms.RadioButton
        Me.rbtricvrte = New System.Windows.Forms.RadioButton
        Me.rbpul = New System.Windows.Forms.RadioButton
        Me.rbTikot = New System.Windows.Forms.RadioButton
        Me.rbcvrt = New System.Windows.Forms.RadioButton
        Me.txtstrike1 = New System.Windows.Forms.TextBox
        Me.txtstrike2 = New System.Windows.Forms.TextBox
        Me.txtstrike3 = New System.Windows.Forms.TextBox
        Me.txtstrike4 = New System.Windows.Forms.TextBox
        Me.cbStrike = New System.Windows.Forms.ComboBox
        Me.btnOpenStrikeDialog = New System.Windows.Forms.Button
        Me.btnUpravitStrike = New System.Windows.Forms.Button
        Me.btnPlayStrike = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnHourColour = New System.Windows.Forms.Button
        Me.txtHourWidth = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtHourLength = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnSecColour = New System.Windows.Forms.Button
        Me.txtSecWidth = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtSecLength = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnMinColour = New System.Windows.Forms.Button
        Me.txtMinWidth = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMinLength = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.okButton = New System.Windows.Forms.Button
        Me.cancelButton1 = New System.Windows.Forms.Button
        Me.btnDefault = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.hodiny.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'hodiny
        '
        Me.hodiny.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.hodiny.Controls.Add(Me.btnPointsColor)
        Me.hodiny.Controls.Add(Me.Label1)
        Me.hodiny.Controls.Add(Me.txtSpeed)
        Me.hodiny.Controls.Add(Me.Label4)
        Me.hodiny.Controls.Add(Me.txtbRadius)
        Me.hodiny.Controls.Add(Me.lblaRadius)
        Me.hodiny.Controls.Add(Me.txtaRadius)
        Me.hodiny.Location = New System.Drawing.Point(16, 9)
        Me.hodiny.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.hodiny.Name = "hodiny"
        Me.hodiny.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.hodiny.Size = New System.Drawing.Size(401, 119)
        Me.hodiny.TabIndex = 3
        Me.hodiny.TabStop = False
        Me.hodiny.Text = "Hodiny"
        '
        'btnPointsColor
        '
        Me.btnPointsColor.AutoSize = True
        Me.btnPointsColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPointsColor.Location = New System.Drawing.Point(273, 80)
        Me.btnPointsColor.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnPointsColor.Name = "btnPointsColor"
        Me.btnPointsColor.Size = New System.Drawing.Size(100, 33)
        Me.btnPointsColor.TabIndex = 0
        Me.btnPointsColor.Text = "Barva"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 86)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "rychlost pohybu [pixlů/s]"
        '
        'txtSpeed
        '
        Me.txtSpeed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtSpeed.Location = New System.Drawing.Point(223, 81)
        Me.txtSpeed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 1)
        Me.txtSpeed.Name = "txtSpeed"
        Me.txtSpeed.Size = New System.Drawing.Size(36, 22)
        Me.txtSpeed.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 55)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "svislá poloosa hodin [pixlů]"
        '
        'txtbRadius
        '
        Me.txtbRadius.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtbRadius.Location = New System.Drawing.Point(223, 50)
        Me.txtbRadius.Margin = New System.Windows.Forms.Padding(4, 4, 4, 1)
        Me.txtbRadius.Name = "txtbRadius"
        Me.txtbRadius.Size = New System.Drawing.Size(36, 22)
        Me.txtbRadius.TabIndex = 2
        '
        'lblaRadius
        '
        Me.lblaRadius.AutoSize = True
        Me.lblaRadius.Location = New System.Drawing.Point(9, 25)
        Me.lblaRadius.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblaRadius.Name = "lblaRadius"
        Me.lblaRadius.Size = New System.Drawing.Size(208, 17)
        Me.lblaRadius.TabIndex = 1
        Me.lblaRadius.Text = "vodorovná poloosa hodin [pixlů]"
        '
        'txtaRadius
        '
        Me.txtaRadius.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txtaRadius.Location = New System.Drawing.Point(223, 20)
        Me.txtaRadius.Margin = New System.Windows.Forms.Padding(4, 4, 4, 1)
        Me.txtaRadius.Name = "txtaRadius"
        Me.txtaRadius.Size = New System.Drawing.Size(36, 22)
        Me.txtaRadius.TabIndex = 2
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.cbTickPlay)
        Me.GroupBox5.Controls.Add(Me.txtTick)
        Me.GroupBox5.Controls.Add(Me.rbcela)
        Me.GroupBox5.Controls.Add(Me.rbtricvrte)
        Me.GroupBox5.Controls.Add(Me.rbpul)
        Me.GroupBox5.Controls.Add(Me.rbTikot)
        Me.GroupBox5.Controls.Add(Me.rbcvrt)
        Me.GroupBox5.Controls.Add(Me.txtstrike1)
        Me.GroupBox5.Controls.Add(Me.txtstrike2)
        Me.GroupBox5.Controls.Add(Me.txtstrike3)
        Me.GroupBox5.Controls.Add(Me.txtstrike4)
        Me.GroupBox5.Controls.Add(Me.cbStrike)
        Me.GroupBox5.Controls.Add(Me.btnOpenStrikeDialog)
        Me.GroupBox5.Controls.Add(Me.btnUpravitStrike)
        Me.GroupBox5.Controls.Add(Me.btnPlayStrike)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 356)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(401, 250)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Zvuk"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(95, 21)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "odbíjení:"
        '
        'cbTickPlay
        '
        Me.cbTickPlay.AutoSize = True
        Me.cbTickPlay.Checked = True
        Me.cbTickPlay.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbTickPlay.Location = New System.Drawing.Point(13, 20)
        Me.cbTickPlay.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbTickPlay.Name = "cbTickPlay"
        Me.cbTickPlay.Size = New System.Drawing.Size(56, 21)
        Me.cbTickPlay.TabIndex = 6
        Me.cbTickPlay.Text = "tikot"
        Me.cbTickPlay.UseVisualStyleBackColor = True
        '
        'txtTick
        '
        Me.txtTick.Location = New System.Drawing.Point(99, 52)
        Me.txtTick.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtTick.Name = "txtTick"
        Me.txtTick.Size = New System.Drawing.Size(273, 22)
        Me.txtTick.TabIndex = 7
        '
        'rbcela
        '
        Me.rbcela.AutoSize = True
        Me.rbcela.Location = New System.Drawing.Point(13, 180)
        Me.rbcela.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbcela.Name = "rbcela"
        Me.rbcela.Size = New System.Drawing.Size(55, 21)
        Me.rbcela.TabIndex = 6
        Me.rbcela.Text = "celá"
        Me.ToolTip1.SetToolTip(Me.rbcela, "Výběr souboru pro tlačítka ' Upravit'  'Test' a  'Procházet'.")
        Me.rbcela.UseVisualStyleBackColor = True
        '
        'rbtricvrte
        '
        Me.rbtricvrte.AutoSize = True
        Me.rbtricvrte.Location = New System.Drawing.Point(13, 148)
        Me.rbtricvrte.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbtricvrte.Name = "rbtricvrte"
        Me.rbtricvrte.Size = New System.Drawing.Size(72, 21)
        Me.rbtricvrte.TabIndex = 6
        Me.rbtricvrte.Text = "třičvrtě"
        Me.ToolTip1.SetToolTip(Me.rbtricvrte, "Výběr souboru pro tlačítka ' Upravit'  'Test' a  'Procházet'.")
        Me.rbtricvrte.UseVisualStyleBackColor = True
        '
        'rbpul
        '
        Me.rbpul.AutoSize = True
        Me.rbpul.Location = New System.Drawing.Point(13, 116)
        Me.rbpul.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbpul.Name = "rbpul"
        Me.rbpul.Size = New System.Drawing.Size(48, 21)
        Me.rbpul.TabIndex = 6
        Me.rbpul.Text = "půl"
        Me.ToolTip1.SetToolTip(Me.rbpul, "Výběr souboru pro tlačítka ' Upravit'  'Test' a  'Procházet'.")
        Me.rbpul.UseVisualStyleBackColor = True
        '
        'rbTikot
        '
        Me.rbTikot.AutoSize = True
        Me.rbTikot.Checked = True
        Me.rbTikot.Location = New System.Drawing.Point(13, 53)
        Me.rbTikot.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbTikot.Name = "rbTikot"
        Me.rbTikot.Size = New System.Drawing.Size(55, 21)
        Me.rbTikot.TabIndex = 6
        Me.rbTikot.TabStop = True
        Me.rbTikot.Text = "tikot"
        Me.rbTikot.UseVisualStyleBackColor = True
        '
        'rbcvrt
        '
        Me.rbcvrt.AutoSize = True
        Me.rbcvrt.Location = New System.Drawing.Point(13, 85)
        Me.rbcvrt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbcvrt.Name = "rbcvrt"
        Me.rbcvrt.Size = New System.Drawing.Size(52, 21)
        Me.rbcvrt.TabIndex = 6
        Me.rbcvrt.TabStop = True
        Me.rbcvrt.Text = "čvrt"
        Me.ToolTip1.SetToolTip(Me.rbcvrt, "Výběr souboru pro tlačítka ' Upravit'  'Test' a  'Procházet'.")
        Me.rbcvrt.UseVisualStyleBackColor = True
        '
        'txtstrike1
        '
        Me.txtstrike1.Location = New System.Drawing.Point(99, 84)
        Me.txtstrike1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtstrike1.Name = "txtstrike1"
        Me.txtstrike1.Size = New System.Drawing.Size(273, 22)
        Me.txtstrike1.TabIndex = 5
        '
        'txtstrike2
        '
        Me.txtstrike2.Location = New System.Drawing.Point(99, 114)
        Me.txtstrike2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtstrike2.Name = "txtstrike2"
        Me.txtstrike2.Size = New System.Drawing.Size(273, 22)
        Me.txtstrike2.TabIndex = 5
        '
        'txtstrike3
        '
        Me.txtstrike3.Location = New System.Drawing.Point(99, 146)
        Me.txtstrike3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtstrike3.Name = "txtstrike3"
        Me.txtstrike3.Size = New System.Drawing.Size(273, 22)
        Me.txtstrike3.TabIndex = 5
        '
        'txtstrike4
        '
        Me.txtstrike4.Location = New System.Drawing.Point(99, 178)
        Me.txtstrike4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtstrike4.Name = "txtstrike4"
        Me.txtstrike4.Size = New System.Drawing.Size(273, 22)
        Me.txtstrike4.TabIndex = 5
        '
        'cbStrike
        '
        Me.cbStrike.FormattingEnabled = True
        Me.cbStrike.Items.AddRange(New Object() {"vypnuto", "jen celé hodiny", "půl a celá", "čtvrt, půl a celá"})
        Me.cbStrike.Location = New System.Drawing.Point(172, 17)
        Me.cbStrike.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbStrike.Name = "cbStrike"
        Me.cbStrike.Size = New System.Drawing.Size(199, 24)
        Me.cbStrike.TabIndex = 4
        '
        'btnOpenStrikeDialog
        '
        Me.btnOpenStrikeDialog.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnOpenStrikeDialog.Location = New System.Drawing.Point(273, 209)
        Me.btnOpenStrikeDialog.Margin = New System.Windows.Forms.Padding(4, 4, 3, 4)
        Me.btnOpenStrikeDialog.Name = "btnOpenStrikeDialog"
        Me.btnOpenStrikeDialog.Size = New System.Drawing.Size(100, 28)
        Me.btnOpenStrikeDialog.TabIndex = 0
        Me.btnOpenStrikeDialog.Text = "Procházet"
        Me.ToolTip1.SetToolTip(Me.btnOpenStrikeDialog, "Vyhledat jiný soubor wav pro vybranou událost.")
        '
        'btnUpravitStrike
        '
        Me.btnUpravitStrike.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnUpravitStrike.Location = New System.Drawing.Point(99, 209)
        Me.btnUpravitStrike.Margin = New System.Windows.Forms.Padding(4, 4, 3, 4)
        Me.btnUpravitStrike.Name = "btnUpravitStrike"
        Me.btnUpravitStrike.Size = New System.Drawing.Size(67, 28)
        Me.btnUpravitStrike.TabIndex = 0
        Me.btnUpravitStrike.Text = "Upravit"
        Me.ToolTip1.SetToolTip(Me.btnUpravitStrike, "Otevřít označený soubor v programu 'Záznam zvuku', který umožňuje jednoduché úpra" & _
                "vy (pouze windows XP).")
        '
        'btnPlayStrike
        '
        Me.btnPlayStrike.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnPlayStrike.Location = New System.Drawing.Point(212, 209)
        Me.btnPlayStrike.Margin = New System.Windows.Forms.Padding(4, 4, 3, 4)
        Me.btnPlayStrike.Name = "btnPlayStrike"
        Me.btnPlayStrike.Size = New System.Drawing.Size(48, 28)
        Me.btnPlayStrike.TabIndex = 0
        Me.btnPlayStrike.Text = "Test"
        Me.ToolTip1.SetToolTip(Me.btnPlayStrike, "Test označeného zvuku.")
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GroupBox3.Controls.Add(Me.btnHourColour)
        Me.GroupBox3.Controls.Add(Me.txtHourWidth)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtHourLength)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 279)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(399, 69)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Hodinová ručička"
        '
        'btnHourColour
        '
        Me.btnHourColour.AutoSize = True
        Me.btnHourColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnHourColour.Location = New System.Drawing.Point(273, 18)
        Me.btnHourColour.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnHourColour.Name = "btnHourColour"
        Me.btnHourColour.Size = New System.Drawing.Size(100, 33)
        Me.btnHourColour.TabIndex = 0
        Me.btnHourColour.Text = "Barva"
        '
        'txtHourWidth
        '
        Me.txtHourWidth.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHourWidth.Location = New System.Drawing.Point(223, 21)
        Me.txtHourWidth.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtHourWidth.Name = "txtHourWidth"
        Me.txtHourWidth.Size = New System.Drawing.Size(36, 22)
        Me.txtHourWidth.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(128, 25)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 17)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "tloušťka [pxl]"
        '
        'txtHourLength
        '
        Me.txtHourLength.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHourLength.Location = New System.Drawing.Point(84, 21)
        Me.txtHourLength.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtHourLength.Name = "txtHourLength"
        Me.txtHourLength.Size = New System.Drawing.Size(36, 22)
        Me.txtHourLength.TabIndex = 1
        Me.txtHourLength.Text = "99"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 25)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 17)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "délka [%]"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GroupBox4.Controls.Add(Me.btnSecColour)
        Me.GroupBox4.Controls.Add(Me.txtSecWidth)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.txtSecLength)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 135)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(399, 57)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Vteřinová ručička"
        '
        'btnSecColour
        '
        Me.btnSecColour.AutoSize = True
        Me.btnSecColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSecColour.Location = New System.Drawing.Point(273, 18)
        Me.btnSecColour.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnSecColour.Name = "btnSecColour"
        Me.btnSecColour.Size = New System.Drawing.Size(100, 33)
        Me.btnSecColour.TabIndex = 0
        Me.btnSecColour.Text = "Barva"
        '
        'txtSecWidth
        '
        Me.txtSecWidth.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSecWidth.Location = New System.Drawing.Point(223, 18)
        Me.txtSecWidth.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSecWidth.Name = "txtSecWidth"
        Me.txtSecWidth.Size = New System.Drawing.Size(36, 22)
        Me.txtSecWidth.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(128, 25)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 17)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "tloušťka [pxl]"
        '
        'txtSecLength
        '
        Me.txtSecLength.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSecLength.Location = New System.Drawing.Point(84, 21)
        Me.txtSecLength.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSecLength.Name = "txtSecLength"
        Me.txtSecLength.Size = New System.Drawing.Size(36, 22)
        Me.txtSecLength.TabIndex = 1
        Me.txtSecLength.Text = "99"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 25)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 17)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "délka [%]"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GroupBox1.Controls.Add(Me.btnMinColour)
        Me.GroupBox1.Controls.Add(Me.txtMinWidth)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtMinLength)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 203)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(399, 69)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Minutová ručička"
        '
        'btnMinColour
        '
        Me.btnMinColour.AutoSize = True
        Me.btnMinColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnMinColour.Location = New System.Drawing.Point(273, 16)
        Me.btnMinColour.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnMinColour.Name = "btnMinColour"
        Me.btnMinColour.Size = New System.Drawing.Size(100, 33)
        Me.btnMinColour.TabIndex = 0
        Me.btnMinColour.Text = "Barva"
        '
        'txtMinWidth
        '
        Me.txtMinWidth.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMinWidth.Location = New System.Drawing.Point(223, 17)
        Me.txtMinWidth.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtMinWidth.Name = "txtMinWidth"
        Me.txtMinWidth.Size = New System.Drawing.Size(36, 22)
        Me.txtMinWidth.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(124, 25)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "tloušťka [pxl]"
        '
        'txtMinLength
        '
        Me.txtMinLength.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMinLength.Location = New System.Drawing.Point(84, 21)
        Me.txtMinLength.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtMinLength.Name = "txtMinLength"
        Me.txtMinLength.Size = New System.Drawing.Size(36, 22)
        Me.txtMinLength.TabIndex = 1
        Me.txtMinLength.Text = "99"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 25)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "délka [%]"
        '
        'okButton
        '
        Me.okButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.okButton.Location = New System.Drawing.Point(16, 631)
        Me.okButton.Margin = New System.Windows.Forms.Padding(4, 4, 3, 4)
        Me.okButton.Name = "okButton"
        Me.okButton.Size = New System.Drawing.Size(100, 28)
        Me.okButton.TabIndex = 0
        Me.okButton.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.okButton, "Uložit hodnoty.")
        '
        'cancelButton1
        '
        Me.cancelButton1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cancelButton1.Location = New System.Drawing.Point(289, 631)
        Me.cancelButton1.Margin = New System.Windows.Forms.Padding(1, 4, 4, 4)
        Me.cancelButton1.Name = "cancelButton1"
        Me.cancelButton1.Size = New System.Drawing.Size(100, 28)
        Me.cancelButton1.TabIndex = 1
        Me.cancelButton1.Text = "Zrušit"
        Me.ToolTip1.SetToolTip(Me.cancelButton1, "Návrat k dříve uloženým hodnotám.")
        '
        'btnDefault
        '
        Me.btnDefault.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnDefault.Location = New System.Drawing.Point(176, 631)
        Me.btnDefault.Margin = New System.Windows.Forms.Padding(4, 4, 3, 4)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(100, 28)
        Me.btnDefault.TabIndex = 0
        Me.btnDefault.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.btnDefault, "Default hodnoty.")
        '
        'OptionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 671)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.hodiny)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cancelButton1)
        Me.Controls.Add(Me.btnDefault)
        Me.Controls.Add(Me.okButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "OptionsForm"
        Me.Padding = New System.Windows.Forms.Padding(12, 11, 12, 11)
        Me.ShowIcon = False
        Me.Text = "Hodiny"
        Me.hodiny.ResumeLayout(False)
        Me.hodiny.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hodiny As System.Windows.Forms.GroupBox
    Friend WithEvents txtaRadius As System.Windows.Forms.TextBox
    Friend WithEvents lblaRadius As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSecWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSecLength As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtHourWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtHourLength As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMinWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMinLength As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSpeed As System.Windows.Forms.TextBox
    Friend WithEvents cancelButton1 As System.Windows.Forms.Button
    Friend WithEvents okButton As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtbRadius As System.Windows.Forms.TextBox
    Friend WithEvents btnHourColour As System.Windows.Forms.Button
    Friend WithEvents btnSecColour As System.Windows.Forms.Button
    Friend WithEvents btnMinColour As System.Windows.Forms.Button
    Friend WithEvents btnPointsColor As System.Windows.Forms.Button
    Friend WithEvents btnDefault As System.Windows.Forms.Button
    Friend WithEvents btnPlayStrike As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOpenStrikeDialog As System.Windows.Forms.Button
    Friend WithEvents btnUpravitStrike As System.Windows.Forms.Button
    Friend WithEvents cbTickPlay As System.Windows.Forms.CheckBox
    Friend WithEvents cbStrike As System.Windows.Forms.ComboBox
    Friend WithEvents txtstrike1 As System.Windows.Forms.TextBox
    Friend WithEvents txtstrike2 As System.Windows.Forms.TextBox
    Friend WithEvents txtstrike3 As System.Windows.Forms.TextBox
    Friend WithEvents txtstrike4 As System.Windows.Forms.TextBox
    Friend WithEvents rbcela As System.Windows.Forms.RadioButton
    Friend WithEvents rbtricvrte As System.Windows.Forms.RadioButton
    Friend WithEvents rbpul As System.Windows.Forms.RadioButton
    Friend WithEvents rbcvrt As System.Windows.Forms.RadioButton
    Friend WithEvents txtTick As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents rbTikot As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
