<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDesktopBackground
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDesktopBackground))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutKidsNetLinksNFLEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KidsNetLinksWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnmosquito = New System.Windows.Forms.Button
        Me.btnplaguepainting = New System.Windows.Forms.Button
        Me.btnhumanhost = New System.Windows.Forms.Button
        Me.btnratflea = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnfluvirus = New System.Windows.Forms.Button
        Me.btnheart1 = New System.Windows.Forms.Button
        Me.btnAidsVirus = New System.Windows.Forms.Button
        Me.btnskincancerprevention = New System.Windows.Forms.Button
        Me.btnspanishfluvirus = New System.Windows.Forms.Button
        Me.btntonguepapillae = New System.Windows.Forms.Button
        Me.btnplaguebacteria = New System.Windows.Forms.Button
        Me.btnbraincancer = New System.Windows.Forms.Button
        Me.btnbrainmri = New System.Windows.Forms.Button
        Me.btnbrainneurons = New System.Windows.Forms.Button
        Me.btnchestxray = New System.Windows.Forms.Button
        Me.btnhumanbrain = New System.Windows.Forms.Button
        Me.btninfluenzafears = New System.Windows.Forms.Button
        Me.btnhennapainted = New System.Windows.Forms.Button
        Me.btnmalariaparisites = New System.Windows.Forms.Button
        Me.btnsunlight = New System.Windows.Forms.Button
        Me.btnbrainspinalcord = New System.Windows.Forms.Button
        Me.btnlungtumor = New System.Windows.Forms.Button
        Me.btnhomer = New System.Windows.Forms.Button
        Me.btnheartangiogram = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(652, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.CloseToolStripMenuItem.Text = "&Close"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutKidsNetLinksNFLEditionToolStripMenuItem, Me.KidsNetLinksWebsiteToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutKidsNetLinksNFLEditionToolStripMenuItem
        '
        Me.AboutKidsNetLinksNFLEditionToolStripMenuItem.Name = "AboutKidsNetLinksNFLEditionToolStripMenuItem"
        Me.AboutKidsNetLinksNFLEditionToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.AboutKidsNetLinksNFLEditionToolStripMenuItem.Text = "&About Kids NetLinks NFL Edition"
        '
        'KidsNetLinksWebsiteToolStripMenuItem
        '
        Me.KidsNetLinksWebsiteToolStripMenuItem.Name = "KidsNetLinksWebsiteToolStripMenuItem"
        Me.KidsNetLinksWebsiteToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.KidsNetLinksWebsiteToolStripMenuItem.Text = "Kids NetLinks &Website"
        '
        'btnmosquito
        '
        Me.btnmosquito.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmosquito.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnmosquito.Image = CType(resources.GetObject("btnmosquito.Image"), System.Drawing.Image)
        Me.btnmosquito.Location = New System.Drawing.Point(348, 265)
        Me.btnmosquito.Name = "btnmosquito"
        Me.btnmosquito.Size = New System.Drawing.Size(115, 40)
        Me.btnmosquito.TabIndex = 50
        Me.btnmosquito.Text = "mosquito"
        Me.btnmosquito.UseVisualStyleBackColor = True
        '
        'btnplaguepainting
        '
        Me.btnplaguepainting.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnplaguepainting.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnplaguepainting.Image = CType(resources.GetObject("btnplaguepainting.Image"), System.Drawing.Image)
        Me.btnplaguepainting.Location = New System.Drawing.Point(515, 29)
        Me.btnplaguepainting.Name = "btnplaguepainting"
        Me.btnplaguepainting.Size = New System.Drawing.Size(115, 40)
        Me.btnplaguepainting.TabIndex = 27
        Me.btnplaguepainting.Text = "plague painting"
        Me.btnplaguepainting.UseVisualStyleBackColor = True
        '
        'btnhumanhost
        '
        Me.btnhumanhost.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnhumanhost.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnhumanhost.Image = CType(resources.GetObject("btnhumanhost.Image"), System.Drawing.Image)
        Me.btnhumanhost.Location = New System.Drawing.Point(348, 29)
        Me.btnhumanhost.Name = "btnhumanhost"
        Me.btnhumanhost.Size = New System.Drawing.Size(115, 40)
        Me.btnhumanhost.TabIndex = 26
        Me.btnhumanhost.Text = "human host"
        Me.btnhumanhost.UseVisualStyleBackColor = True
        '
        'btnratflea
        '
        Me.btnratflea.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnratflea.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnratflea.Image = CType(resources.GetObject("btnratflea.Image"), System.Drawing.Image)
        Me.btnratflea.Location = New System.Drawing.Point(515, 88)
        Me.btnratflea.Name = "btnratflea"
        Me.btnratflea.Size = New System.Drawing.Size(115, 40)
        Me.btnratflea.TabIndex = 31
        Me.btnratflea.Text = "rat flea"
        Me.btnratflea.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnmosquito)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.btnplaguepainting)
        Me.GroupBox1.Controls.Add(Me.btnhumanhost)
        Me.GroupBox1.Controls.Add(Me.btnratflea)
        Me.GroupBox1.Controls.Add(Me.btnfluvirus)
        Me.GroupBox1.Controls.Add(Me.btnheart1)
        Me.GroupBox1.Controls.Add(Me.btnAidsVirus)
        Me.GroupBox1.Controls.Add(Me.btnskincancerprevention)
        Me.GroupBox1.Controls.Add(Me.btnspanishfluvirus)
        Me.GroupBox1.Controls.Add(Me.btntonguepapillae)
        Me.GroupBox1.Controls.Add(Me.btnplaguebacteria)
        Me.GroupBox1.Controls.Add(Me.btnbraincancer)
        Me.GroupBox1.Controls.Add(Me.btnbrainmri)
        Me.GroupBox1.Controls.Add(Me.btnbrainneurons)
        Me.GroupBox1.Controls.Add(Me.btnchestxray)
        Me.GroupBox1.Controls.Add(Me.btnhumanbrain)
        Me.GroupBox1.Controls.Add(Me.btninfluenzafears)
        Me.GroupBox1.Controls.Add(Me.btnhennapainted)
        Me.GroupBox1.Controls.Add(Me.btnmalariaparisites)
        Me.GroupBox1.Controls.Add(Me.btnsunlight)
        Me.GroupBox1.Controls.Add(Me.btnbrainspinalcord)
        Me.GroupBox1.Controls.Add(Me.btnlungtumor)
        Me.GroupBox1.Controls.Add(Me.btnhomer)
        Me.GroupBox1.Controls.Add(Me.btnheartangiogram)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 380)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Background - Click on picture button to update your Desktop Background"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(0, 386)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(644, 58)
        Me.GroupBox3.TabIndex = 49
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(0, 401)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 49)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'btnfluvirus
        '
        Me.btnfluvirus.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfluvirus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnfluvirus.Image = CType(resources.GetObject("btnfluvirus.Image"), System.Drawing.Image)
        Me.btnfluvirus.Location = New System.Drawing.Point(181, 29)
        Me.btnfluvirus.Name = "btnfluvirus"
        Me.btnfluvirus.Size = New System.Drawing.Size(115, 40)
        Me.btnfluvirus.TabIndex = 25
        Me.btnfluvirus.Text = "flu virus"
        Me.btnfluvirus.UseVisualStyleBackColor = True
        '
        'btnheart1
        '
        Me.btnheart1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnheart1.Image = CType(resources.GetObject("btnheart1.Image"), System.Drawing.Image)
        Me.btnheart1.Location = New System.Drawing.Point(181, 88)
        Me.btnheart1.Name = "btnheart1"
        Me.btnheart1.Size = New System.Drawing.Size(115, 40)
        Me.btnheart1.TabIndex = 29
        Me.btnheart1.Text = "heart in sand"
        Me.btnheart1.UseVisualStyleBackColor = True
        '
        'btnAidsVirus
        '
        Me.btnAidsVirus.BackgroundImage = CType(resources.GetObject("btnAidsVirus.BackgroundImage"), System.Drawing.Image)
        Me.btnAidsVirus.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAidsVirus.Location = New System.Drawing.Point(14, 29)
        Me.btnAidsVirus.Name = "btnAidsVirus"
        Me.btnAidsVirus.Size = New System.Drawing.Size(115, 40)
        Me.btnAidsVirus.TabIndex = 24
        Me.btnAidsVirus.Text = "Aids Virus"
        Me.btnAidsVirus.UseVisualStyleBackColor = True
        '
        'btnskincancerprevention
        '
        Me.btnskincancerprevention.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnskincancerprevention.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnskincancerprevention.Image = CType(resources.GetObject("btnskincancerprevention.Image"), System.Drawing.Image)
        Me.btnskincancerprevention.Location = New System.Drawing.Point(515, 147)
        Me.btnskincancerprevention.Name = "btnskincancerprevention"
        Me.btnskincancerprevention.Size = New System.Drawing.Size(115, 40)
        Me.btnskincancerprevention.TabIndex = 35
        Me.btnskincancerprevention.Text = "skin cancer prevention"
        Me.btnskincancerprevention.UseVisualStyleBackColor = True
        '
        'btnspanishfluvirus
        '
        Me.btnspanishfluvirus.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnspanishfluvirus.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnspanishfluvirus.Image = CType(resources.GetObject("btnspanishfluvirus.Image"), System.Drawing.Image)
        Me.btnspanishfluvirus.Location = New System.Drawing.Point(515, 206)
        Me.btnspanishfluvirus.Name = "btnspanishfluvirus"
        Me.btnspanishfluvirus.Size = New System.Drawing.Size(115, 40)
        Me.btnspanishfluvirus.TabIndex = 39
        Me.btnspanishfluvirus.Text = "spanish flu virus"
        Me.btnspanishfluvirus.UseVisualStyleBackColor = True
        '
        'btntonguepapillae
        '
        Me.btntonguepapillae.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntonguepapillae.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btntonguepapillae.Image = CType(resources.GetObject("btntonguepapillae.Image"), System.Drawing.Image)
        Me.btntonguepapillae.Location = New System.Drawing.Point(515, 324)
        Me.btntonguepapillae.Name = "btntonguepapillae"
        Me.btntonguepapillae.Size = New System.Drawing.Size(115, 40)
        Me.btntonguepapillae.TabIndex = 47
        Me.btntonguepapillae.Text = "tongue papillae"
        Me.btntonguepapillae.UseVisualStyleBackColor = True
        '
        'btnplaguebacteria
        '
        Me.btnplaguebacteria.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnplaguebacteria.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnplaguebacteria.Image = CType(resources.GetObject("btnplaguebacteria.Image"), System.Drawing.Image)
        Me.btnplaguebacteria.Location = New System.Drawing.Point(348, 324)
        Me.btnplaguebacteria.Name = "btnplaguebacteria"
        Me.btnplaguebacteria.Size = New System.Drawing.Size(115, 40)
        Me.btnplaguebacteria.TabIndex = 46
        Me.btnplaguebacteria.Text = "plague bacteria"
        Me.btnplaguebacteria.UseVisualStyleBackColor = True
        '
        'btnbraincancer
        '
        Me.btnbraincancer.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbraincancer.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnbraincancer.Image = CType(resources.GetObject("btnbraincancer.Image"), System.Drawing.Image)
        Me.btnbraincancer.Location = New System.Drawing.Point(14, 88)
        Me.btnbraincancer.Name = "btnbraincancer"
        Me.btnbraincancer.Size = New System.Drawing.Size(115, 40)
        Me.btnbraincancer.TabIndex = 28
        Me.btnbraincancer.Text = "brain cancer"
        Me.btnbraincancer.UseVisualStyleBackColor = True
        '
        'btnbrainmri
        '
        Me.btnbrainmri.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbrainmri.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnbrainmri.Image = CType(resources.GetObject("btnbrainmri.Image"), System.Drawing.Image)
        Me.btnbrainmri.Location = New System.Drawing.Point(14, 147)
        Me.btnbrainmri.Name = "btnbrainmri"
        Me.btnbrainmri.Size = New System.Drawing.Size(115, 40)
        Me.btnbrainmri.TabIndex = 32
        Me.btnbrainmri.Text = "brain mri"
        Me.btnbrainmri.UseVisualStyleBackColor = True
        '
        'btnbrainneurons
        '
        Me.btnbrainneurons.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbrainneurons.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnbrainneurons.Image = CType(resources.GetObject("btnbrainneurons.Image"), System.Drawing.Image)
        Me.btnbrainneurons.Location = New System.Drawing.Point(14, 206)
        Me.btnbrainneurons.Name = "btnbrainneurons"
        Me.btnbrainneurons.Size = New System.Drawing.Size(115, 40)
        Me.btnbrainneurons.TabIndex = 36
        Me.btnbrainneurons.Text = "brain neurons"
        Me.btnbrainneurons.UseVisualStyleBackColor = True
        '
        'btnchestxray
        '
        Me.btnchestxray.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnchestxray.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnchestxray.Image = CType(resources.GetObject("btnchestxray.Image"), System.Drawing.Image)
        Me.btnchestxray.Location = New System.Drawing.Point(14, 324)
        Me.btnchestxray.Name = "btnchestxray"
        Me.btnchestxray.Size = New System.Drawing.Size(115, 40)
        Me.btnchestxray.TabIndex = 44
        Me.btnchestxray.Text = "chest x-ray"
        Me.btnchestxray.UseVisualStyleBackColor = True
        '
        'btnhumanbrain
        '
        Me.btnhumanbrain.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnhumanbrain.Image = CType(resources.GetObject("btnhumanbrain.Image"), System.Drawing.Image)
        Me.btnhumanbrain.Location = New System.Drawing.Point(181, 324)
        Me.btnhumanbrain.Name = "btnhumanbrain"
        Me.btnhumanbrain.Size = New System.Drawing.Size(115, 40)
        Me.btnhumanbrain.TabIndex = 45
        Me.btnhumanbrain.Text = "human brain"
        Me.btnhumanbrain.UseVisualStyleBackColor = True
        '
        'btninfluenzafears
        '
        Me.btninfluenzafears.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btninfluenzafears.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btninfluenzafears.Image = CType(resources.GetObject("btninfluenzafears.Image"), System.Drawing.Image)
        Me.btninfluenzafears.Location = New System.Drawing.Point(348, 92)
        Me.btninfluenzafears.Name = "btninfluenzafears"
        Me.btninfluenzafears.Size = New System.Drawing.Size(115, 40)
        Me.btninfluenzafears.TabIndex = 30
        Me.btninfluenzafears.Text = "influenza fears"
        Me.btninfluenzafears.UseVisualStyleBackColor = True
        '
        'btnhennapainted
        '
        Me.btnhennapainted.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnhennapainted.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnhennapainted.Image = CType(resources.GetObject("btnhennapainted.Image"), System.Drawing.Image)
        Me.btnhennapainted.Location = New System.Drawing.Point(181, 206)
        Me.btnhennapainted.Name = "btnhennapainted"
        Me.btnhennapainted.Size = New System.Drawing.Size(115, 40)
        Me.btnhennapainted.TabIndex = 37
        Me.btnhennapainted.Text = "henna painted"
        Me.btnhennapainted.UseVisualStyleBackColor = True
        '
        'btnmalariaparisites
        '
        Me.btnmalariaparisites.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmalariaparisites.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnmalariaparisites.Image = CType(resources.GetObject("btnmalariaparisites.Image"), System.Drawing.Image)
        Me.btnmalariaparisites.Location = New System.Drawing.Point(348, 206)
        Me.btnmalariaparisites.Name = "btnmalariaparisites"
        Me.btnmalariaparisites.Size = New System.Drawing.Size(115, 40)
        Me.btnmalariaparisites.TabIndex = 38
        Me.btnmalariaparisites.Text = "malaria parisites"
        Me.btnmalariaparisites.UseVisualStyleBackColor = True
        '
        'btnsunlight
        '
        Me.btnsunlight.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsunlight.Image = CType(resources.GetObject("btnsunlight.Image"), System.Drawing.Image)
        Me.btnsunlight.Location = New System.Drawing.Point(515, 265)
        Me.btnsunlight.Name = "btnsunlight"
        Me.btnsunlight.Size = New System.Drawing.Size(115, 40)
        Me.btnsunlight.TabIndex = 43
        Me.btnsunlight.Text = "sunlight"
        Me.btnsunlight.UseVisualStyleBackColor = True
        '
        'btnbrainspinalcord
        '
        Me.btnbrainspinalcord.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbrainspinalcord.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnbrainspinalcord.Image = CType(resources.GetObject("btnbrainspinalcord.Image"), System.Drawing.Image)
        Me.btnbrainspinalcord.Location = New System.Drawing.Point(14, 265)
        Me.btnbrainspinalcord.Name = "btnbrainspinalcord"
        Me.btnbrainspinalcord.Size = New System.Drawing.Size(115, 40)
        Me.btnbrainspinalcord.TabIndex = 40
        Me.btnbrainspinalcord.Text = "brain spinal cord"
        Me.btnbrainspinalcord.UseVisualStyleBackColor = True
        '
        'btnlungtumor
        '
        Me.btnlungtumor.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlungtumor.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnlungtumor.Image = CType(resources.GetObject("btnlungtumor.Image"), System.Drawing.Image)
        Me.btnlungtumor.Location = New System.Drawing.Point(348, 147)
        Me.btnlungtumor.Name = "btnlungtumor"
        Me.btnlungtumor.Size = New System.Drawing.Size(115, 40)
        Me.btnlungtumor.TabIndex = 34
        Me.btnlungtumor.Text = "lung tumor"
        Me.btnlungtumor.UseVisualStyleBackColor = True
        '
        'btnhomer
        '
        Me.btnhomer.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnhomer.Image = CType(resources.GetObject("btnhomer.Image"), System.Drawing.Image)
        Me.btnhomer.Location = New System.Drawing.Point(181, 265)
        Me.btnhomer.Name = "btnhomer"
        Me.btnhomer.Size = New System.Drawing.Size(115, 40)
        Me.btnhomer.TabIndex = 41
        Me.btnhomer.Text = "homer"
        Me.btnhomer.UseVisualStyleBackColor = True
        '
        'btnheartangiogram
        '
        Me.btnheartangiogram.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnheartangiogram.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnheartangiogram.Image = CType(resources.GetObject("btnheartangiogram.Image"), System.Drawing.Image)
        Me.btnheartangiogram.Location = New System.Drawing.Point(181, 147)
        Me.btnheartangiogram.Name = "btnheartangiogram"
        Me.btnheartangiogram.Size = New System.Drawing.Size(115, 40)
        Me.btnheartangiogram.TabIndex = 33
        Me.btnheartangiogram.Text = "heart angiogram"
        Me.btnheartangiogram.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnOK)
        Me.GroupBox4.Controls.Add(Me.btnCancel)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 413)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(644, 52)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(434, 13)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 31)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(535, 13)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 31)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmDesktopBackground
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(652, 473)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmDesktopBackground"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Desktop Background"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutKidsNetLinksNFLEditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KidsNetLinksWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnmosquito As System.Windows.Forms.Button
    Friend WithEvents btnplaguepainting As System.Windows.Forms.Button
    Friend WithEvents btnhumanhost As System.Windows.Forms.Button
    Friend WithEvents btnratflea As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnfluvirus As System.Windows.Forms.Button
    Friend WithEvents btnheart1 As System.Windows.Forms.Button
    Friend WithEvents btnAidsVirus As System.Windows.Forms.Button
    Friend WithEvents btnskincancerprevention As System.Windows.Forms.Button
    Friend WithEvents btnspanishfluvirus As System.Windows.Forms.Button
    Friend WithEvents btntonguepapillae As System.Windows.Forms.Button
    Friend WithEvents btnplaguebacteria As System.Windows.Forms.Button
    Friend WithEvents btnbraincancer As System.Windows.Forms.Button
    Friend WithEvents btnbrainmri As System.Windows.Forms.Button
    Friend WithEvents btnbrainneurons As System.Windows.Forms.Button
    Friend WithEvents btnchestxray As System.Windows.Forms.Button
    Friend WithEvents btnhumanbrain As System.Windows.Forms.Button
    Friend WithEvents btninfluenzafears As System.Windows.Forms.Button
    Friend WithEvents btnhennapainted As System.Windows.Forms.Button
    Friend WithEvents btnmalariaparisites As System.Windows.Forms.Button
    Friend WithEvents btnsunlight As System.Windows.Forms.Button
    Friend WithEvents btnbrainspinalcord As System.Windows.Forms.Button
    Friend WithEvents btnlungtumor As System.Windows.Forms.Button
    Friend WithEvents btnhomer As System.Windows.Forms.Button
    Friend WithEvents btnheartangiogram As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
