<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDesktopShortcuts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDesktopShortcuts))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutKidsNetLinksNFLEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KidsNetLinksWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnHarvardMedicalSchool = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnMedicalStudent = New System.Windows.Forms.Button
        Me.btnFamilyDoctororg = New System.Windows.Forms.Button
        Me.btnStanfordSchoolofMedicine = New System.Windows.Forms.Button
        Me.btnMedQuestions = New System.Windows.Forms.Button
        Me.btnMedicineNet = New System.Windows.Forms.Button
        Me.btnmedterms = New System.Windows.Forms.Button
        Me.btnMedicalTerms = New System.Windows.Forms.Button
        Me.btnSymptomChecker = New System.Windows.Forms.Button
        Me.btnAcademyofPediatrics = New System.Windows.Forms.Button
        Me.btnHumanGenome = New System.Windows.Forms.Button
        Me.btnWebMD = New System.Windows.Forms.Button
        Me.btnAmericanMedicalAssoc = New System.Windows.Forms.Button
        Me.btnMedicalWorldSearch = New System.Windows.Forms.Button
        Me.btnMedlinePlus = New System.Windows.Forms.Button
        Me.btnMayoClinic = New System.Windows.Forms.Button
        Me.btnMedicalMatrix = New System.Windows.Forms.Button
        Me.btnMedicalDictionary = New System.Windows.Forms.Button
        Me.btnAAMCMedicalSchools = New System.Windows.Forms.Button
        Me.btnAmericanCancerSociety = New System.Windows.Forms.Button
        Me.btnmedscape = New System.Windows.Forms.Button
        Me.btnBritishMedicalJournal = New System.Windows.Forms.Button
        Me.btnMedHelp = New System.Windows.Forms.Button
        Me.btnemedicine = New System.Windows.Forms.Button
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
        Me.MenuStrip1.TabIndex = 1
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnHarvardMedicalSchool)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.btnMedicalStudent)
        Me.GroupBox1.Controls.Add(Me.btnFamilyDoctororg)
        Me.GroupBox1.Controls.Add(Me.btnStanfordSchoolofMedicine)
        Me.GroupBox1.Controls.Add(Me.btnMedQuestions)
        Me.GroupBox1.Controls.Add(Me.btnMedicineNet)
        Me.GroupBox1.Controls.Add(Me.btnmedterms)
        Me.GroupBox1.Controls.Add(Me.btnMedicalTerms)
        Me.GroupBox1.Controls.Add(Me.btnSymptomChecker)
        Me.GroupBox1.Controls.Add(Me.btnAcademyofPediatrics)
        Me.GroupBox1.Controls.Add(Me.btnHumanGenome)
        Me.GroupBox1.Controls.Add(Me.btnWebMD)
        Me.GroupBox1.Controls.Add(Me.btnAmericanMedicalAssoc)
        Me.GroupBox1.Controls.Add(Me.btnMedicalWorldSearch)
        Me.GroupBox1.Controls.Add(Me.btnMedlinePlus)
        Me.GroupBox1.Controls.Add(Me.btnMayoClinic)
        Me.GroupBox1.Controls.Add(Me.btnMedicalMatrix)
        Me.GroupBox1.Controls.Add(Me.btnMedicalDictionary)
        Me.GroupBox1.Controls.Add(Me.btnAAMCMedicalSchools)
        Me.GroupBox1.Controls.Add(Me.btnAmericanCancerSociety)
        Me.GroupBox1.Controls.Add(Me.btnmedscape)
        Me.GroupBox1.Controls.Add(Me.btnBritishMedicalJournal)
        Me.GroupBox1.Controls.Add(Me.btnMedHelp)
        Me.GroupBox1.Controls.Add(Me.btnemedicine)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 380)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Desktop - Click on picture button to add shortcut to your Desktop"
        '
        'btnHarvardMedicalSchool
        '
        Me.btnHarvardMedicalSchool.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHarvardMedicalSchool.Image = CType(resources.GetObject("btnHarvardMedicalSchool.Image"), System.Drawing.Image)
        Me.btnHarvardMedicalSchool.Location = New System.Drawing.Point(348, 265)
        Me.btnHarvardMedicalSchool.Name = "btnHarvardMedicalSchool"
        Me.btnHarvardMedicalSchool.Size = New System.Drawing.Size(115, 40)
        Me.btnHarvardMedicalSchool.TabIndex = 50
        Me.btnHarvardMedicalSchool.UseVisualStyleBackColor = True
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
        'btnMedicalStudent
        '
        Me.btnMedicalStudent.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicalStudent.Image = CType(resources.GetObject("btnMedicalStudent.Image"), System.Drawing.Image)
        Me.btnMedicalStudent.Location = New System.Drawing.Point(515, 29)
        Me.btnMedicalStudent.Name = "btnMedicalStudent"
        Me.btnMedicalStudent.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicalStudent.TabIndex = 27
        Me.btnMedicalStudent.UseVisualStyleBackColor = True
        '
        'btnFamilyDoctororg
        '
        Me.btnFamilyDoctororg.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFamilyDoctororg.Image = CType(resources.GetObject("btnFamilyDoctororg.Image"), System.Drawing.Image)
        Me.btnFamilyDoctororg.Location = New System.Drawing.Point(348, 29)
        Me.btnFamilyDoctororg.Name = "btnFamilyDoctororg"
        Me.btnFamilyDoctororg.Size = New System.Drawing.Size(115, 40)
        Me.btnFamilyDoctororg.TabIndex = 26
        Me.btnFamilyDoctororg.UseVisualStyleBackColor = True
        '
        'btnStanfordSchoolofMedicine
        '
        Me.btnStanfordSchoolofMedicine.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStanfordSchoolofMedicine.Image = CType(resources.GetObject("btnStanfordSchoolofMedicine.Image"), System.Drawing.Image)
        Me.btnStanfordSchoolofMedicine.Location = New System.Drawing.Point(515, 88)
        Me.btnStanfordSchoolofMedicine.Name = "btnStanfordSchoolofMedicine"
        Me.btnStanfordSchoolofMedicine.Size = New System.Drawing.Size(115, 40)
        Me.btnStanfordSchoolofMedicine.TabIndex = 31
        Me.btnStanfordSchoolofMedicine.UseVisualStyleBackColor = True
        '
        'btnMedQuestions
        '
        Me.btnMedQuestions.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedQuestions.Image = CType(resources.GetObject("btnMedQuestions.Image"), System.Drawing.Image)
        Me.btnMedQuestions.Location = New System.Drawing.Point(181, 29)
        Me.btnMedQuestions.Name = "btnMedQuestions"
        Me.btnMedQuestions.Size = New System.Drawing.Size(115, 40)
        Me.btnMedQuestions.TabIndex = 25
        Me.btnMedQuestions.UseVisualStyleBackColor = True
        '
        'btnMedicineNet
        '
        Me.btnMedicineNet.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicineNet.Image = CType(resources.GetObject("btnMedicineNet.Image"), System.Drawing.Image)
        Me.btnMedicineNet.Location = New System.Drawing.Point(181, 88)
        Me.btnMedicineNet.Name = "btnMedicineNet"
        Me.btnMedicineNet.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicineNet.TabIndex = 29
        Me.btnMedicineNet.UseVisualStyleBackColor = True
        '
        'btnmedterms
        '
        Me.btnmedterms.BackgroundImage = CType(resources.GetObject("btnmedterms.BackgroundImage"), System.Drawing.Image)
        Me.btnmedterms.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmedterms.Location = New System.Drawing.Point(14, 29)
        Me.btnmedterms.Name = "btnmedterms"
        Me.btnmedterms.Size = New System.Drawing.Size(115, 40)
        Me.btnmedterms.TabIndex = 24
        Me.btnmedterms.UseVisualStyleBackColor = True
        '
        'btnMedicalTerms
        '
        Me.btnMedicalTerms.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicalTerms.Image = CType(resources.GetObject("btnMedicalTerms.Image"), System.Drawing.Image)
        Me.btnMedicalTerms.Location = New System.Drawing.Point(515, 147)
        Me.btnMedicalTerms.Name = "btnMedicalTerms"
        Me.btnMedicalTerms.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicalTerms.TabIndex = 35
        Me.btnMedicalTerms.UseVisualStyleBackColor = True
        '
        'btnSymptomChecker
        '
        Me.btnSymptomChecker.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSymptomChecker.Image = CType(resources.GetObject("btnSymptomChecker.Image"), System.Drawing.Image)
        Me.btnSymptomChecker.Location = New System.Drawing.Point(515, 206)
        Me.btnSymptomChecker.Name = "btnSymptomChecker"
        Me.btnSymptomChecker.Size = New System.Drawing.Size(115, 40)
        Me.btnSymptomChecker.TabIndex = 39
        Me.btnSymptomChecker.UseVisualStyleBackColor = True
        '
        'btnAcademyofPediatrics
        '
        Me.btnAcademyofPediatrics.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAcademyofPediatrics.Image = CType(resources.GetObject("btnAcademyofPediatrics.Image"), System.Drawing.Image)
        Me.btnAcademyofPediatrics.Location = New System.Drawing.Point(515, 324)
        Me.btnAcademyofPediatrics.Name = "btnAcademyofPediatrics"
        Me.btnAcademyofPediatrics.Size = New System.Drawing.Size(115, 40)
        Me.btnAcademyofPediatrics.TabIndex = 47
        Me.btnAcademyofPediatrics.UseVisualStyleBackColor = True
        '
        'btnHumanGenome
        '
        Me.btnHumanGenome.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHumanGenome.Image = CType(resources.GetObject("btnHumanGenome.Image"), System.Drawing.Image)
        Me.btnHumanGenome.Location = New System.Drawing.Point(348, 324)
        Me.btnHumanGenome.Name = "btnHumanGenome"
        Me.btnHumanGenome.Size = New System.Drawing.Size(115, 40)
        Me.btnHumanGenome.TabIndex = 46
        Me.btnHumanGenome.UseVisualStyleBackColor = True
        '
        'btnWebMD
        '
        Me.btnWebMD.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWebMD.Image = CType(resources.GetObject("btnWebMD.Image"), System.Drawing.Image)
        Me.btnWebMD.Location = New System.Drawing.Point(14, 88)
        Me.btnWebMD.Name = "btnWebMD"
        Me.btnWebMD.Size = New System.Drawing.Size(115, 40)
        Me.btnWebMD.TabIndex = 28
        Me.btnWebMD.UseVisualStyleBackColor = True
        '
        'btnAmericanMedicalAssoc
        '
        Me.btnAmericanMedicalAssoc.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAmericanMedicalAssoc.Image = CType(resources.GetObject("btnAmericanMedicalAssoc.Image"), System.Drawing.Image)
        Me.btnAmericanMedicalAssoc.Location = New System.Drawing.Point(14, 147)
        Me.btnAmericanMedicalAssoc.Name = "btnAmericanMedicalAssoc"
        Me.btnAmericanMedicalAssoc.Size = New System.Drawing.Size(115, 40)
        Me.btnAmericanMedicalAssoc.TabIndex = 32
        Me.btnAmericanMedicalAssoc.UseVisualStyleBackColor = True
        '
        'btnMedicalWorldSearch
        '
        Me.btnMedicalWorldSearch.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicalWorldSearch.Image = CType(resources.GetObject("btnMedicalWorldSearch.Image"), System.Drawing.Image)
        Me.btnMedicalWorldSearch.Location = New System.Drawing.Point(14, 206)
        Me.btnMedicalWorldSearch.Name = "btnMedicalWorldSearch"
        Me.btnMedicalWorldSearch.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicalWorldSearch.TabIndex = 36
        Me.btnMedicalWorldSearch.UseVisualStyleBackColor = True
        '
        'btnMedlinePlus
        '
        Me.btnMedlinePlus.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedlinePlus.Image = CType(resources.GetObject("btnMedlinePlus.Image"), System.Drawing.Image)
        Me.btnMedlinePlus.Location = New System.Drawing.Point(14, 324)
        Me.btnMedlinePlus.Name = "btnMedlinePlus"
        Me.btnMedlinePlus.Size = New System.Drawing.Size(115, 40)
        Me.btnMedlinePlus.TabIndex = 44
        Me.btnMedlinePlus.UseVisualStyleBackColor = True
        '
        'btnMayoClinic
        '
        Me.btnMayoClinic.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMayoClinic.Image = CType(resources.GetObject("btnMayoClinic.Image"), System.Drawing.Image)
        Me.btnMayoClinic.Location = New System.Drawing.Point(181, 324)
        Me.btnMayoClinic.Name = "btnMayoClinic"
        Me.btnMayoClinic.Size = New System.Drawing.Size(115, 40)
        Me.btnMayoClinic.TabIndex = 45
        Me.btnMayoClinic.UseVisualStyleBackColor = True
        '
        'btnMedicalMatrix
        '
        Me.btnMedicalMatrix.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicalMatrix.Image = CType(resources.GetObject("btnMedicalMatrix.Image"), System.Drawing.Image)
        Me.btnMedicalMatrix.Location = New System.Drawing.Point(348, 92)
        Me.btnMedicalMatrix.Name = "btnMedicalMatrix"
        Me.btnMedicalMatrix.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicalMatrix.TabIndex = 30
        Me.btnMedicalMatrix.UseVisualStyleBackColor = True
        '
        'btnMedicalDictionary
        '
        Me.btnMedicalDictionary.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicalDictionary.Image = CType(resources.GetObject("btnMedicalDictionary.Image"), System.Drawing.Image)
        Me.btnMedicalDictionary.Location = New System.Drawing.Point(181, 206)
        Me.btnMedicalDictionary.Name = "btnMedicalDictionary"
        Me.btnMedicalDictionary.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicalDictionary.TabIndex = 37
        Me.btnMedicalDictionary.UseVisualStyleBackColor = True
        '
        'btnAAMCMedicalSchools
        '
        Me.btnAAMCMedicalSchools.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAAMCMedicalSchools.Image = CType(resources.GetObject("btnAAMCMedicalSchools.Image"), System.Drawing.Image)
        Me.btnAAMCMedicalSchools.Location = New System.Drawing.Point(348, 206)
        Me.btnAAMCMedicalSchools.Name = "btnAAMCMedicalSchools"
        Me.btnAAMCMedicalSchools.Size = New System.Drawing.Size(115, 40)
        Me.btnAAMCMedicalSchools.TabIndex = 38
        Me.btnAAMCMedicalSchools.UseVisualStyleBackColor = True
        '
        'btnAmericanCancerSociety
        '
        Me.btnAmericanCancerSociety.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAmericanCancerSociety.Image = CType(resources.GetObject("btnAmericanCancerSociety.Image"), System.Drawing.Image)
        Me.btnAmericanCancerSociety.Location = New System.Drawing.Point(515, 265)
        Me.btnAmericanCancerSociety.Name = "btnAmericanCancerSociety"
        Me.btnAmericanCancerSociety.Size = New System.Drawing.Size(115, 40)
        Me.btnAmericanCancerSociety.TabIndex = 43
        Me.btnAmericanCancerSociety.UseVisualStyleBackColor = True
        '
        'btnmedscape
        '
        Me.btnmedscape.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmedscape.Image = CType(resources.GetObject("btnmedscape.Image"), System.Drawing.Image)
        Me.btnmedscape.Location = New System.Drawing.Point(14, 265)
        Me.btnmedscape.Name = "btnmedscape"
        Me.btnmedscape.Size = New System.Drawing.Size(115, 40)
        Me.btnmedscape.TabIndex = 40
        Me.btnmedscape.UseVisualStyleBackColor = True
        '
        'btnBritishMedicalJournal
        '
        Me.btnBritishMedicalJournal.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBritishMedicalJournal.Image = CType(resources.GetObject("btnBritishMedicalJournal.Image"), System.Drawing.Image)
        Me.btnBritishMedicalJournal.Location = New System.Drawing.Point(348, 147)
        Me.btnBritishMedicalJournal.Name = "btnBritishMedicalJournal"
        Me.btnBritishMedicalJournal.Size = New System.Drawing.Size(115, 40)
        Me.btnBritishMedicalJournal.TabIndex = 34
        Me.btnBritishMedicalJournal.UseVisualStyleBackColor = True
        '
        'btnMedHelp
        '
        Me.btnMedHelp.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedHelp.Image = CType(resources.GetObject("btnMedHelp.Image"), System.Drawing.Image)
        Me.btnMedHelp.Location = New System.Drawing.Point(181, 265)
        Me.btnMedHelp.Name = "btnMedHelp"
        Me.btnMedHelp.Size = New System.Drawing.Size(115, 40)
        Me.btnMedHelp.TabIndex = 41
        Me.btnMedHelp.UseVisualStyleBackColor = True
        '
        'btnemedicine
        '
        Me.btnemedicine.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnemedicine.Image = CType(resources.GetObject("btnemedicine.Image"), System.Drawing.Image)
        Me.btnemedicine.Location = New System.Drawing.Point(181, 147)
        Me.btnemedicine.Name = "btnemedicine"
        Me.btnemedicine.Size = New System.Drawing.Size(115, 40)
        Me.btnemedicine.TabIndex = 33
        Me.btnemedicine.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnOK)
        Me.GroupBox4.Controls.Add(Me.btnCancel)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 413)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(644, 52)
        Me.GroupBox4.TabIndex = 4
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
        'frmDesktopShortcuts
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
        Me.Name = "frmDesktopShortcuts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Desktop Shortcuts"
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMedicalStudent As System.Windows.Forms.Button
    Friend WithEvents btnFamilyDoctororg As System.Windows.Forms.Button
    Friend WithEvents btnStanfordSchoolofMedicine As System.Windows.Forms.Button
    Friend WithEvents btnMedQuestions As System.Windows.Forms.Button
    Friend WithEvents btnMedicineNet As System.Windows.Forms.Button
    Friend WithEvents btnmedterms As System.Windows.Forms.Button
    Friend WithEvents btnMedicalTerms As System.Windows.Forms.Button
    Friend WithEvents btnSymptomChecker As System.Windows.Forms.Button
    Friend WithEvents btnAcademyofPediatrics As System.Windows.Forms.Button
    Friend WithEvents btnHumanGenome As System.Windows.Forms.Button
    Friend WithEvents btnWebMD As System.Windows.Forms.Button
    Friend WithEvents btnAmericanMedicalAssoc As System.Windows.Forms.Button
    Friend WithEvents btnMedicalWorldSearch As System.Windows.Forms.Button
    Friend WithEvents btnMedlinePlus As System.Windows.Forms.Button
    Friend WithEvents btnMayoClinic As System.Windows.Forms.Button
    Friend WithEvents btnMedicalMatrix As System.Windows.Forms.Button
    Friend WithEvents btnMedicalDictionary As System.Windows.Forms.Button
    Friend WithEvents btnAAMCMedicalSchools As System.Windows.Forms.Button
    Friend WithEvents btnAmericanCancerSociety As System.Windows.Forms.Button
    Friend WithEvents btnmedscape As System.Windows.Forms.Button
    Friend WithEvents btnBritishMedicalJournal As System.Windows.Forms.Button
    Friend WithEvents btnMedHelp As System.Windows.Forms.Button
    Friend WithEvents btnemedicine As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnHarvardMedicalSchool As System.Windows.Forms.Button
End Class
