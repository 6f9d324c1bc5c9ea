<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainForm
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Descartar substituições do formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.KryptonPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.checkSeparador = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonListBox1 = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeaderGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.dirtxt = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.abrirdirec = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonHeaderGroup4 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.numeroArquivosSelecionados = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.arquivosoriginaislist = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumeroLabel = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CombDeExt = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Sairbtn = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.iniciarbtn = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.indicetxt = New System.Windows.Forms.NumericUpDown()
        Me.Nometxt = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.Pathtxt = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.KryptonPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup3.Panel.SuspendLayout()
        Me.KryptonHeaderGroup3.SuspendLayout()
        CType(Me.KryptonHeaderGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup4.Panel.SuspendLayout()
        Me.KryptonHeaderGroup4.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup2.Panel.SuspendLayout()
        Me.KryptonHeaderGroup2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CombDeExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.indicetxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonPanel
        '
        Me.KryptonPanel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel.Controls.Add(Me.TextBox2)
        Me.KryptonPanel.Controls.Add(Me.checkSeparador)
        Me.KryptonPanel.Controls.Add(Me.KryptonListBox1)
        Me.KryptonPanel.Controls.Add(Me.Label2)
        Me.KryptonPanel.Controls.Add(Me.Label1)
        Me.KryptonPanel.Controls.Add(Me.KryptonHeaderGroup1)
        Me.KryptonPanel.Controls.Add(Me.indicetxt)
        Me.KryptonPanel.Controls.Add(Me.Nometxt)
        Me.KryptonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel.Name = "KryptonPanel"
        Me.KryptonPanel.Size = New System.Drawing.Size(1008, 654)
        Me.KryptonPanel.TabIndex = 0
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(420, 44)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(16, 20)
        Me.KryptonLabel4.TabIndex = 10
        Me.KryptonLabel4.Values.Text = "_"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(372, 44)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(31, 20)
        Me.TextBox2.TabIndex = 9
        Me.TextBox2.Text = "_"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'checkSeparador
        '
        Me.checkSeparador.Checked = True
        Me.checkSeparador.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkSeparador.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.checkSeparador.Location = New System.Drawing.Point(245, 43)
        Me.checkSeparador.Name = "checkSeparador"
        Me.checkSeparador.Size = New System.Drawing.Size(121, 20)
        Me.checkSeparador.TabIndex = 8
        Me.checkSeparador.Text = "Utilizar Separador "
        Me.checkSeparador.Values.Text = "Utilizar Separador "
        '
        'KryptonListBox1
        '
        Me.KryptonListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonListBox1.BackStyle = CType(12, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonListBox1.BorderStyle = CType(3, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonListBox1.Location = New System.Drawing.Point(12, 82)
        Me.KryptonListBox1.Name = "KryptonListBox1"
        Me.KryptonListBox1.PaletteMode = CType(9, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonListBox1.Size = New System.Drawing.Size(639, 560)
        Me.KryptonListBox1.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Monotype Corsiva", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(169, 18)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Numero inicial de indexação"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Nome a utilizar"
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(660, 12)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonPanel1)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(345, 630)
        Me.KryptonHeaderGroup1.TabIndex = 2
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "    Painel de contolo"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = My.Resources.Resources._1304779656_drive_rename
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Rui Exemplo em parceria com Condado Caltano "
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeaderGroup3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeaderGroup4)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeaderGroup2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.Sairbtn)
        Me.KryptonPanel1.Controls.Add(Me.iniciarbtn)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(38, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(343, 572)
        Me.KryptonPanel1.TabIndex = 2
        '
        'KryptonHeaderGroup3
        '
        Me.KryptonHeaderGroup3.GroupBackStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonHeaderGroup3.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup3.Location = New System.Drawing.Point(15, 277)
        Me.KryptonHeaderGroup3.Name = "KryptonHeaderGroup3"
        '
        'KryptonHeaderGroup3.Panel
        '
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.dirtxt)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.abrirdirec)
        Me.KryptonHeaderGroup3.Size = New System.Drawing.Size(316, 68)
        Me.KryptonHeaderGroup3.TabIndex = 9
        Me.KryptonHeaderGroup3.ValuesPrimary.Heading = "Localização dos arquivos"
        Me.KryptonHeaderGroup3.ValuesPrimary.Image = My.Resources.Resources._1305394738_gnome_fs_directory_accept
        '
        'dirtxt
        '
        Me.dirtxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dirtxt.Location = New System.Drawing.Point(8, 7)
        Me.dirtxt.Name = "dirtxt"
        Me.dirtxt.Size = New System.Drawing.Size(248, 20)
        Me.dirtxt.TabIndex = 3
        '
        'abrirdirec
        '
        Me.abrirdirec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.abrirdirec.Location = New System.Drawing.Point(262, 5)
        Me.abrirdirec.Name = "abrirdirec"
        Me.abrirdirec.Size = New System.Drawing.Size(45, 25)
        Me.abrirdirec.TabIndex = 6
        Me.abrirdirec.Values.Text = "Abrir"
        '
        'KryptonHeaderGroup4
        '
        Me.KryptonHeaderGroup4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonHeaderGroup4.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup4.Location = New System.Drawing.Point(15, 351)
        Me.KryptonHeaderGroup4.Name = "KryptonHeaderGroup4"
        '
        'KryptonHeaderGroup4.Panel
        '
        Me.KryptonHeaderGroup4.Panel.Controls.Add(Me.KryptonPanel2)
        Me.KryptonHeaderGroup4.Size = New System.Drawing.Size(316, 179)
        Me.KryptonHeaderGroup4.TabIndex = 10
        Me.KryptonHeaderGroup4.ValuesPrimary.Heading = "Arquivos encontrados"
        Me.KryptonHeaderGroup4.ValuesPrimary.Image = My.Resources.Resources._1305394757_32_Documents
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.numeroArquivosSelecionados)
        Me.KryptonPanel2.Controls.Add(Me.arquivosoriginaislist)
        Me.KryptonPanel2.Controls.Add(Me.Label5)
        Me.KryptonPanel2.Controls.Add(Me.Label3)
        Me.KryptonPanel2.Controls.Add(Me.NumeroLabel)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = CType(46, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(314, 142)
        Me.KryptonPanel2.TabIndex = 0
        '
        'numeroArquivosSelecionados
        '
        Me.numeroArquivosSelecionados.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.numeroArquivosSelecionados.LabelStyle = CType(4, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.numeroArquivosSelecionados.Location = New System.Drawing.Point(290, 112)
        Me.numeroArquivosSelecionados.Name = "numeroArquivosSelecionados"
        Me.numeroArquivosSelecionados.Size = New System.Drawing.Size(17, 20)
        Me.numeroArquivosSelecionados.TabIndex = 19
        Me.numeroArquivosSelecionados.Values.Text = "0"
        '
        'arquivosoriginaislist
        '
        Me.arquivosoriginaislist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.arquivosoriginaislist.BackStyle = CType(9, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.arquivosoriginaislist.BorderStyle = CType(9, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.arquivosoriginaislist.ItemStyle = CType(9, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.arquivosoriginaislist.Location = New System.Drawing.Point(8, 8)
        Me.arquivosoriginaislist.Name = "arquivosoriginaislist"
        Me.arquivosoriginaislist.Size = New System.Drawing.Size(299, 75)
        Me.arquivosoriginaislist.TabIndex = 8
        Me.arquivosoriginaislist.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(274, 18)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Número de arquivos seleccionados"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(203, 18)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Número total de arquívos:"
        '
        'NumeroLabel
        '
        Me.NumeroLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumeroLabel.LabelStyle = CType(4, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.NumeroLabel.Location = New System.Drawing.Point(290, 92)
        Me.NumeroLabel.Name = "NumeroLabel"
        Me.NumeroLabel.Size = New System.Drawing.Size(17, 20)
        Me.NumeroLabel.TabIndex = 2
        Me.NumeroLabel.Values.Text = "0"
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.HeaderStyleSecondary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Primary
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(15, 50)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.PictureBox1)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel2)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.TextBox1)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.PictureBox2)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel1)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.CombDeExt)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLinkLabel1)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLinkLabel2)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(316, 221)
        Me.KryptonHeaderGroup2.TabIndex = 16
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Configuração"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.extManager
        Me.PictureBox1.Location = New System.Drawing.Point(207, 116)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 58)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(148, 66)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel2.TabIndex = 21
        Me.KryptonLabel2.Values.Text = "Filtrar por nome"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(148, 94)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(151, 20)
        Me.TextBox1.TabIndex = 20
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources._1304966948_helpful
        Me.PictureBox2.Location = New System.Drawing.Point(22, 13)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(103, 72)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(148, 13)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(167, 20)
        Me.KryptonLabel1.TabIndex = 17
        Me.KryptonLabel1.Values.Text = "Tipo de arquivos a renomear"
        '
        'CombDeExt
        '
        Me.CombDeExt.DropDownWidth = 98
        Me.CombDeExt.Items.AddRange(New Object() {"Todos"})
        Me.CombDeExt.Location = New System.Drawing.Point(148, 39)
        Me.CombDeExt.Name = "CombDeExt"
        Me.CombDeExt.Size = New System.Drawing.Size(151, 21)
        Me.CombDeExt.TabIndex = 16
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(3, 128)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(157, 20)
        Me.KryptonLinkLabel1.TabIndex = 14
        Me.KryptonLinkLabel1.Values.Text = "Portal Condado Caltano"
        '
        'KryptonLinkLabel2
        '
        Me.KryptonLinkLabel2.Location = New System.Drawing.Point(3, 154)
        Me.KryptonLinkLabel2.Name = "KryptonLinkLabel2"
        Me.KryptonLinkLabel2.Size = New System.Drawing.Size(195, 20)
        Me.KryptonLinkLabel2.TabIndex = 15
        Me.KryptonLinkLabel2.Values.Text = "Comunidade Condado Caltano"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.LabelStyle = CType(3, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel3.Location = New System.Drawing.Point(15, 15)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(172, 29)
        Me.KryptonLabel3.TabIndex = 13
        Me.KryptonLabel3.Values.Text = "Auto Renomeador "
        '
        'Sairbtn
        '
        Me.Sairbtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Sairbtn.Location = New System.Drawing.Point(266, 538)
        Me.Sairbtn.Name = "Sairbtn"
        Me.Sairbtn.Size = New System.Drawing.Size(65, 25)
        Me.Sairbtn.TabIndex = 8
        Me.Sairbtn.Values.Text = "Sair"
        '
        'iniciarbtn
        '
        Me.iniciarbtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.iniciarbtn.Location = New System.Drawing.Point(206, 538)
        Me.iniciarbtn.Name = "iniciarbtn"
        Me.iniciarbtn.Size = New System.Drawing.Size(54, 25)
        Me.iniciarbtn.TabIndex = 7
        Me.iniciarbtn.Values.Text = "Iniciar "
        '
        'indicetxt
        '
        Me.indicetxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.indicetxt.Location = New System.Drawing.Point(187, 44)
        Me.indicetxt.Maximum = New Decimal(New Integer() {-1530494977, 232830, 0, 0})
        Me.indicetxt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.indicetxt.Name = "indicetxt"
        Me.indicetxt.Size = New System.Drawing.Size(52, 20)
        Me.indicetxt.TabIndex = 1
        Me.indicetxt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Nometxt
        '
        Me.Nometxt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nometxt.Location = New System.Drawing.Point(168, 12)
        Me.Nometxt.Name = "Nometxt"
        Me.Nometxt.Size = New System.Drawing.Size(486, 20)
        Me.Nometxt.TabIndex = 0
        '
        'Pathtxt
        '
        Me.Pathtxt.Location = New System.Drawing.Point(6, 116)
        Me.Pathtxt.Name = "Pathtxt"
        Me.Pathtxt.Size = New System.Drawing.Size(264, 17)
        Me.Pathtxt.TabIndex = 1
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'mainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 654)
        Me.Controls.Add(Me.KryptonPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(813, 678)
        Me.Name = "mainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Auto Renomeador de Arquivos"
        Me.TextExtra = "Condado Caltano Software"
        CType(Me.KryptonPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel.ResumeLayout(False)
        Me.KryptonPanel.PerformLayout()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.KryptonHeaderGroup3.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup3.Panel.PerformLayout()
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup3.ResumeLayout(False)
        Me.KryptonHeaderGroup4.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup4.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup2.Panel.PerformLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CombDeExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.indicetxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents KryptonHeaderGroup1 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents indicetxt As System.Windows.Forms.NumericUpDown
    Friend WithEvents Nometxt As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Pathtxt As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Sairbtn As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents iniciarbtn As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents abrirdirec As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents dirtxt As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents NumeroLabel As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents KryptonListBox1 As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents KryptonLinkLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeaderGroup2 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents CombDeExt As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents arquivosoriginaislist As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents checkSeparador As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents numeroArquivosSelecionados As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents KryptonHeaderGroup3 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonHeaderGroup4 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
