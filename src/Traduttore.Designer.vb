<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Traduttore
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata usando Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Traduttore))
        Me.Lbl_Titolo = New System.Windows.Forms.Label()
        Me.Lbl_Invito1 = New System.Windows.Forms.Label()
        Me.Btn_Nuovo = New System.Windows.Forms.Button()
        Me.Txt_Lettere = New System.Windows.Forms.TextBox()
        Me.Lbl_Traduzione = New System.Windows.Forms.Label()
        Me.Lbl_Conferma = New System.Windows.Forms.Label()
        Me.Btn_Soluzione = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.LimitiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Unita = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Decine = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Centinaia = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_Migliaia = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_DecineMigliaia = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_CentinaiaMigliaia = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuidatoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_ConGuida = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu_SenzaGuida = New System.Windows.Forms.ToolStripMenuItem()
        Me.AiutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.InformazionisuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Lbl_Data = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Lbl_Euro1 = New System.Windows.Forms.Label()
        Me.Lbl_Euro2 = New System.Windows.Forms.Label()
        Me.Txt_Numero = New System.Windows.Forms.TextBox()
        Me.Lbl_Limite = New System.Windows.Forms.Label()
        Me.Lbl_EuroNumero = New System.Windows.Forms.Label()
        Me.Lbl_TestoLimite = New System.Windows.Forms.Label()
        Me.Lbl_Guida = New System.Windows.Forms.Label()
        Me.Btn_Esci = New System.Windows.Forms.Button()
        Me.Lbl_Nuovo = New System.Windows.Forms.Label()
        Me.Btn_Manuale = New System.Windows.Forms.Button()
        Me.Lbl_Lettere = New System.Windows.Forms.Label()
        Me.Btn_Verifica = New System.Windows.Forms.Button()
        Me.Lbl_Verifica = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Titolo
        '
        Me.Lbl_Titolo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Titolo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Lbl_Titolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_Titolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Titolo.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Titolo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_Titolo.Location = New System.Drawing.Point(31, 48)
        Me.Lbl_Titolo.Name = "Lbl_Titolo"
        Me.Lbl_Titolo.Size = New System.Drawing.Size(1124, 56)
        Me.Lbl_Titolo.TabIndex = 0
        Me.Lbl_Titolo.Text = "Dal Numero alle Lettere"
        Me.Lbl_Titolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Invito1
        '
        Me.Lbl_Invito1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Invito1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Invito1.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Invito1.Location = New System.Drawing.Point(26, 156)
        Me.Lbl_Invito1.Name = "Lbl_Invito1"
        Me.Lbl_Invito1.Size = New System.Drawing.Size(350, 43)
        Me.Lbl_Invito1.TabIndex = 1
        Me.Lbl_Invito1.Visible = False
        '
        'Btn_Nuovo
        '
        Me.Btn_Nuovo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Nuovo.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Btn_Nuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Nuovo.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Nuovo.Location = New System.Drawing.Point(166, 574)
        Me.Btn_Nuovo.Name = "Btn_Nuovo"
        Me.Btn_Nuovo.Size = New System.Drawing.Size(150, 40)
        Me.Btn_Nuovo.TabIndex = 3
        Me.Btn_Nuovo.Text = "Nuovo"
        Me.Btn_Nuovo.UseVisualStyleBackColor = False
        '
        'Txt_Lettere
        '
        Me.Txt_Lettere.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Lettere.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Txt_Lettere.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Lettere.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Lettere.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Txt_Lettere.Location = New System.Drawing.Point(406, 202)
        Me.Txt_Lettere.Name = "Txt_Lettere"
        Me.Txt_Lettere.Size = New System.Drawing.Size(747, 28)
        Me.Txt_Lettere.TabIndex = 5
        '
        'Lbl_Traduzione
        '
        Me.Lbl_Traduzione.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Traduzione.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Lbl_Traduzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Traduzione.Location = New System.Drawing.Point(406, 282)
        Me.Lbl_Traduzione.Name = "Lbl_Traduzione"
        Me.Lbl_Traduzione.Size = New System.Drawing.Size(747, 28)
        Me.Lbl_Traduzione.TabIndex = 6
        Me.Lbl_Traduzione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Conferma
        '
        Me.Lbl_Conferma.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Conferma.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Conferma.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Conferma.Location = New System.Drawing.Point(387, 372)
        Me.Lbl_Conferma.Name = "Lbl_Conferma"
        Me.Lbl_Conferma.Size = New System.Drawing.Size(493, 37)
        Me.Lbl_Conferma.TabIndex = 7
        Me.Lbl_Conferma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Soluzione
        '
        Me.Btn_Soluzione.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Soluzione.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Btn_Soluzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Soluzione.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Soluzione.Location = New System.Drawing.Point(542, 574)
        Me.Btn_Soluzione.Name = "Btn_Soluzione"
        Me.Btn_Soluzione.Size = New System.Drawing.Size(150, 40)
        Me.Btn_Soluzione.TabIndex = 8
        Me.Btn_Soluzione.Text = "Soluzione"
        Me.Btn_Soluzione.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LimitiToolStripMenuItem, Me.GuidatoToolStripMenuItem, Me.AiutoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1184, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LimitiToolStripMenuItem
        '
        Me.LimitiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Unita, Me.Mnu_Decine, Me.Mnu_Centinaia, Me.Mnu_Migliaia, Me.Mnu_DecineMigliaia, Me.Mnu_CentinaiaMigliaia})
        Me.LimitiToolStripMenuItem.Name = "LimitiToolStripMenuItem"
        Me.LimitiToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LimitiToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.LimitiToolStripMenuItem.Text = "&Limiti"
        '
        'Mnu_Unita
        '
        Me.Mnu_Unita.Name = "Mnu_Unita"
        Me.Mnu_Unita.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.Mnu_Unita.Size = New System.Drawing.Size(227, 22)
        Me.Mnu_Unita.Text = "&Unità"
        '
        'Mnu_Decine
        '
        Me.Mnu_Decine.Name = "Mnu_Decine"
        Me.Mnu_Decine.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.Mnu_Decine.Size = New System.Drawing.Size(227, 22)
        Me.Mnu_Decine.Text = "&Decine"
        '
        'Mnu_Centinaia
        '
        Me.Mnu_Centinaia.Name = "Mnu_Centinaia"
        Me.Mnu_Centinaia.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.Mnu_Centinaia.Size = New System.Drawing.Size(227, 22)
        Me.Mnu_Centinaia.Text = "&Centinaia"
        '
        'Mnu_Migliaia
        '
        Me.Mnu_Migliaia.Name = "Mnu_Migliaia"
        Me.Mnu_Migliaia.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.Mnu_Migliaia.Size = New System.Drawing.Size(227, 22)
        Me.Mnu_Migliaia.Text = "&Migliaia"
        '
        'Mnu_DecineMigliaia
        '
        Me.Mnu_DecineMigliaia.Name = "Mnu_DecineMigliaia"
        Me.Mnu_DecineMigliaia.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.Mnu_DecineMigliaia.Size = New System.Drawing.Size(227, 22)
        Me.Mnu_DecineMigliaia.Text = "Decine di Migliaia"
        '
        'Mnu_CentinaiaMigliaia
        '
        Me.Mnu_CentinaiaMigliaia.Name = "Mnu_CentinaiaMigliaia"
        Me.Mnu_CentinaiaMigliaia.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.Mnu_CentinaiaMigliaia.Size = New System.Drawing.Size(227, 22)
        Me.Mnu_CentinaiaMigliaia.Text = "Centinaia di Migliaia"
        '
        'GuidatoToolStripMenuItem
        '
        Me.GuidatoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_ConGuida, Me.Mnu_SenzaGuida})
        Me.GuidatoToolStripMenuItem.Name = "GuidatoToolStripMenuItem"
        Me.GuidatoToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.GuidatoToolStripMenuItem.Text = "Guidato"
        '
        'Mnu_ConGuida
        '
        Me.Mnu_ConGuida.Name = "Mnu_ConGuida"
        Me.Mnu_ConGuida.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.Mnu_ConGuida.Size = New System.Drawing.Size(180, 22)
        Me.Mnu_ConGuida.Text = "&Con Guida"
        '
        'Mnu_SenzaGuida
        '
        Me.Mnu_SenzaGuida.Name = "Mnu_SenzaGuida"
        Me.Mnu_SenzaGuida.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.Mnu_SenzaGuida.Size = New System.Drawing.Size(180, 22)
        Me.Mnu_SenzaGuida.Text = "&Senza Guida"
        '
        'AiutoToolStripMenuItem
        '
        Me.AiutoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripSeparator5, Me.InformazionisuToolStripMenuItem})
        Me.AiutoToolStripMenuItem.Name = "AiutoToolStripMenuItem"
        Me.AiutoToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.AiutoToolStripMenuItem.Text = "&?"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(162, 6)
        '
        'InformazionisuToolStripMenuItem
        '
        Me.InformazionisuToolStripMenuItem.Name = "InformazionisuToolStripMenuItem"
        Me.InformazionisuToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.InformazionisuToolStripMenuItem.Text = "&Informazioni su..."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Lbl_Data})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 739)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1184, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "Convertitore"
        '
        'Lbl_Data
        '
        Me.Lbl_Data.Name = "Lbl_Data"
        Me.Lbl_Data.Size = New System.Drawing.Size(31, 17)
        Me.Lbl_Data.Text = "Data"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Lbl_Euro1
        '
        Me.Lbl_Euro1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Euro1.Location = New System.Drawing.Point(378, 199)
        Me.Lbl_Euro1.Name = "Lbl_Euro1"
        Me.Lbl_Euro1.Size = New System.Drawing.Size(22, 38)
        Me.Lbl_Euro1.TabIndex = 12
        Me.Lbl_Euro1.Text = "€"
        '
        'Lbl_Euro2
        '
        Me.Lbl_Euro2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Euro2.Location = New System.Drawing.Point(378, 278)
        Me.Lbl_Euro2.Name = "Lbl_Euro2"
        Me.Lbl_Euro2.Size = New System.Drawing.Size(22, 38)
        Me.Lbl_Euro2.TabIndex = 13
        Me.Lbl_Euro2.Text = "€"
        '
        'Txt_Numero
        '
        Me.Txt_Numero.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Numero.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Txt_Numero.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Numero.Enabled = False
        Me.Txt_Numero.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Numero.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Txt_Numero.Location = New System.Drawing.Point(115, 202)
        Me.Txt_Numero.Name = "Txt_Numero"
        Me.Txt_Numero.Size = New System.Drawing.Size(173, 31)
        Me.Txt_Numero.TabIndex = 15
        '
        'Lbl_Limite
        '
        Me.Lbl_Limite.Location = New System.Drawing.Point(78, 656)
        Me.Lbl_Limite.Name = "Lbl_Limite"
        Me.Lbl_Limite.Size = New System.Drawing.Size(70, 13)
        Me.Lbl_Limite.TabIndex = 17
        '
        'Lbl_EuroNumero
        '
        Me.Lbl_EuroNumero.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_EuroNumero.Location = New System.Drawing.Point(87, 199)
        Me.Lbl_EuroNumero.Name = "Lbl_EuroNumero"
        Me.Lbl_EuroNumero.Size = New System.Drawing.Size(22, 38)
        Me.Lbl_EuroNumero.TabIndex = 18
        Me.Lbl_EuroNumero.Text = "€"
        '
        'Lbl_TestoLimite
        '
        Me.Lbl_TestoLimite.AutoSize = True
        Me.Lbl_TestoLimite.Location = New System.Drawing.Point(38, 656)
        Me.Lbl_TestoLimite.Name = "Lbl_TestoLimite"
        Me.Lbl_TestoLimite.Size = New System.Drawing.Size(34, 13)
        Me.Lbl_TestoLimite.TabIndex = 19
        Me.Lbl_TestoLimite.Text = "Limite"
        '
        'Lbl_Guida
        '
        Me.Lbl_Guida.AutoSize = True
        Me.Lbl_Guida.Location = New System.Drawing.Point(38, 686)
        Me.Lbl_Guida.Name = "Lbl_Guida"
        Me.Lbl_Guida.Size = New System.Drawing.Size(44, 13)
        Me.Lbl_Guida.TabIndex = 20
        Me.Lbl_Guida.Text = "Guidato"
        '
        'Btn_Esci
        '
        Me.Btn_Esci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Esci.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Btn_Esci.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Esci.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Esci.Location = New System.Drawing.Point(945, 574)
        Me.Btn_Esci.Name = "Btn_Esci"
        Me.Btn_Esci.Size = New System.Drawing.Size(150, 40)
        Me.Btn_Esci.TabIndex = 21
        Me.Btn_Esci.Text = "Esci"
        Me.Btn_Esci.UseVisualStyleBackColor = False
        '
        'Lbl_Nuovo
        '
        Me.Lbl_Nuovo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Nuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nuovo.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Nuovo.Location = New System.Drawing.Point(76, 505)
        Me.Lbl_Nuovo.Name = "Lbl_Nuovo"
        Me.Lbl_Nuovo.Size = New System.Drawing.Size(350, 43)
        Me.Lbl_Nuovo.TabIndex = 22
        Me.Lbl_Nuovo.Text = "Premi Nuovo per iniziare"
        Me.Lbl_Nuovo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Manuale
        '
        Me.Btn_Manuale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Manuale.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Btn_Manuale.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Manuale.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Manuale.Location = New System.Drawing.Point(166, 446)
        Me.Btn_Manuale.Name = "Btn_Manuale"
        Me.Btn_Manuale.Size = New System.Drawing.Size(150, 40)
        Me.Btn_Manuale.TabIndex = 23
        Me.Btn_Manuale.Text = "Nuovo"
        Me.Btn_Manuale.UseVisualStyleBackColor = False
        Me.Btn_Manuale.Visible = False
        '
        'Lbl_Lettere
        '
        Me.Lbl_Lettere.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Lettere.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Lettere.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Lettere.Location = New System.Drawing.Point(501, 147)
        Me.Lbl_Lettere.Name = "Lbl_Lettere"
        Me.Lbl_Lettere.Size = New System.Drawing.Size(501, 43)
        Me.Lbl_Lettere.TabIndex = 24
        Me.Lbl_Lettere.Text = "SCRIVI IL NUMERO IN LETTERE"
        Me.Lbl_Lettere.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Lettere.Visible = False
        '
        'Btn_Verifica
        '
        Me.Btn_Verifica.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Btn_Verifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Verifica.Location = New System.Drawing.Point(945, 373)
        Me.Btn_Verifica.Name = "Btn_Verifica"
        Me.Btn_Verifica.Size = New System.Drawing.Size(150, 40)
        Me.Btn_Verifica.TabIndex = 26
        Me.Btn_Verifica.Text = "Correggi "
        Me.Btn_Verifica.UseVisualStyleBackColor = False
        Me.Btn_Verifica.Visible = False
        '
        'Lbl_Verifica
        '
        Me.Lbl_Verifica.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Verifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Verifica.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Verifica.Location = New System.Drawing.Point(399, 446)
        Me.Lbl_Verifica.Name = "Lbl_Verifica"
        Me.Lbl_Verifica.Size = New System.Drawing.Size(493, 37)
        Me.Lbl_Verifica.TabIndex = 27
        Me.Lbl_Verifica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Traduttore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1184, 761)
        Me.Controls.Add(Me.Lbl_Verifica)
        Me.Controls.Add(Me.Btn_Verifica)
        Me.Controls.Add(Me.Lbl_Lettere)
        Me.Controls.Add(Me.Btn_Manuale)
        Me.Controls.Add(Me.Lbl_Nuovo)
        Me.Controls.Add(Me.Btn_Esci)
        Me.Controls.Add(Me.Lbl_Guida)
        Me.Controls.Add(Me.Lbl_TestoLimite)
        Me.Controls.Add(Me.Lbl_EuroNumero)
        Me.Controls.Add(Me.Lbl_Limite)
        Me.Controls.Add(Me.Txt_Numero)
        Me.Controls.Add(Me.Lbl_Euro2)
        Me.Controls.Add(Me.Lbl_Euro1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Btn_Soluzione)
        Me.Controls.Add(Me.Lbl_Conferma)
        Me.Controls.Add(Me.Lbl_Traduzione)
        Me.Controls.Add(Me.Txt_Lettere)
        Me.Controls.Add(Me.Btn_Nuovo)
        Me.Controls.Add(Me.Lbl_Invito1)
        Me.Controls.Add(Me.Lbl_Titolo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.Blue
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1200, 800)
        Me.MinimumSize = New System.Drawing.Size(1200, 800)
        Me.Name = "Traduttore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Traduttore"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_Titolo As System.Windows.Forms.Label
    Friend WithEvents Lbl_Invito1 As System.Windows.Forms.Label
    Friend WithEvents Btn_Nuovo As System.Windows.Forms.Button
    Friend WithEvents Txt_Lettere As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Traduzione As System.Windows.Forms.Label
    Friend WithEvents Lbl_Conferma As System.Windows.Forms.Label
    Friend WithEvents Btn_Soluzione As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents LimitiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Unita As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Decine As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AiutoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InformazionisuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GuidatoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_ConGuida As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_SenzaGuida As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lbl_Data As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Lbl_Euro1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Euro2 As System.Windows.Forms.Label
    Friend WithEvents Txt_Numero As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Limite As System.Windows.Forms.Label
    Friend WithEvents Mnu_Centinaia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Migliaia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_DecineMigliaia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lbl_EuroNumero As System.Windows.Forms.Label
    Friend WithEvents Lbl_TestoLimite As System.Windows.Forms.Label
    Friend WithEvents Lbl_Guida As System.Windows.Forms.Label
    Friend WithEvents Btn_Esci As System.Windows.Forms.Button
    Friend WithEvents Lbl_Nuovo As System.Windows.Forms.Label
    Friend WithEvents Btn_Manuale As System.Windows.Forms.Button
    Friend WithEvents Lbl_Lettere As System.Windows.Forms.Label
    Friend WithEvents Mnu_CentinaiaMigliaia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_Verifica As System.Windows.Forms.Button
    Friend WithEvents Lbl_Verifica As System.Windows.Forms.Label

End Class
