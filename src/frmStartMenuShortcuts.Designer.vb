<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartMenuShortcuts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStartMenuShortcuts))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutSyreLinNFLEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SyreLinWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnOK = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnHarvardMedicalSchool = New System.Windows.Forms.Button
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
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnHarvardMedicalSchool)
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
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 380)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Start Menu - Click on picture button to add shortcut to your Start Menu"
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
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(652, 24)
        Me.MenuStrip1.TabIndex = 5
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
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutSyreLinNFLEditionToolStripMenuItem, Me.SyreLinWebsiteToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutSyreLinNFLEditionToolStripMenuItem
        '
        Me.AboutSyreLinNFLEditionToolStripMenuItem.Name = "AboutSyreLinNFLEditionToolStripMenuItem"
        Me.AboutSyreLinNFLEditionToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.AboutSyreLinNFLEditionToolStripMenuItem.Text = "&About Kids NetLinks NFL Edition"
        '
        'SyreLinWebsiteToolStripMenuItem
        '
        Me.SyreLinWebsiteToolStripMenuItem.Name = "SyreLinWebsiteToolStripMenuItem"
        Me.SyreLinWebsiteToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.SyreLinWebsiteToolStripMenuItem.Text = "Kids NetLinks &Website"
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
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnOK)
        Me.GroupBox4.Controls.Add(Me.btnCancel)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 413)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(644, 52)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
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
        'btnHarvardMedicalSchool
        '
        Me.btnHarvardMedicalSchool.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHarvardMedicalSchool.Image = CType(resources.GetObject("btnHarvardMedicalSchool.Image"), System.Drawing.Image)
        Me.btnHarvardMedicalSchool.Location = New System.Drawing.Point(348, 263)
        Me.btnHarvardMedicalSchool.Name = "btnHarvardMedicalSchool"
        Me.btnHarvardMedicalSchool.Size = New System.Drawing.Size(115, 40)
        Me.btnHarvardMedicalSchool.TabIndex = 74
        Me.btnHarvardMedicalSchool.UseVisualStyleBackColor = True
        '
        'btnMedicalStudent
        '
        Me.btnMedicalStudent.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicalStudent.Image = CType(resources.GetObject("btnMedicalStudent.Image"), System.Drawing.Image)
        Me.btnMedicalStudent.Location = New System.Drawing.Point(515, 27)
        Me.btnMedicalStudent.Name = "btnMedicalStudent"
        Me.btnMedicalStudent.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicalStudent.TabIndex = 54
        Me.btnMedicalStudent.UseVisualStyleBackColor = True
        '
        'btnFamilyDoctororg
        '
        Me.btnFamilyDoctororg.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFamilyDoctororg.Image = CType(resources.GetObject("btnFamilyDoctororg.Image"), System.Drawing.Image)
        Me.btnFamilyDoctororg.Location = New System.Drawing.Point(348, 27)
        Me.btnFamilyDoctororg.Name = "btnFamilyDoctororg"
        Me.btnFamilyDoctororg.Size = New System.Drawing.Size(115, 40)
        Me.btnFamilyDoctororg.TabIndex = 53
        Me.btnFamilyDoctororg.UseVisualStyleBackColor = True
        '
        'btnStanfordSchoolofMedicine
        '
        Me.btnStanfordSchoolofMedicine.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStanfordSchoolofMedicine.Image = CType(resources.GetObject("btnStanfordSchoolofMedicine.Image"), System.Drawing.Image)
        Me.btnStanfordSchoolofMedicine.Location = New System.Drawing.Point(515, 86)
        Me.btnStanfordSchoolofMedicine.Name = "btnStanfordSchoolofMedicine"
        Me.btnStanfordSchoolofMedicine.Size = New System.Drawing.Size(115, 40)
        Me.btnStanfordSchoolofMedicine.TabIndex = 58
        Me.btnStanfordSchoolofMedicine.UseVisualStyleBackColor = True
        '
        'btnMedQuestions
        '
        Me.btnMedQuestions.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedQuestions.Image = CType(resources.GetObject("btnMedQuestions.Image"), System.Drawing.Image)
        Me.btnMedQuestions.Location = New System.Drawing.Point(181, 27)
        Me.btnMedQuestions.Name = "btnMedQuestions"
        Me.btnMedQuestions.Size = New System.Drawing.Size(115, 40)
        Me.btnMedQuestions.TabIndex = 52
        Me.btnMedQuestions.UseVisualStyleBackColor = True
        '
        'btnMedicineNet
        '
        Me.btnMedicineNet.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicineNet.Image = CType(resources.GetObject("btnMedicineNet.Image"), System.Drawing.Image)
        Me.btnMedicineNet.Location = New System.Drawing.Point(181, 86)
        Me.btnMedicineNet.Name = "btnMedicineNet"
        Me.btnMedicineNet.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicineNet.TabIndex = 56
        Me.btnMedicineNet.UseVisualStyleBackColor = True
        '
        'btnmedterms
        '
        Me.btnmedterms.BackgroundImage = CType(resources.GetObject("btnmedterms.BackgroundImage"), System.Drawing.Image)
        Me.btnmedterms.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmedterms.Location = New System.Drawing.Point(14, 27)
        Me.btnmedterms.Name = "btnmedterms"
        Me.btnmedterms.Size = New System.Drawing.Size(115, 40)
        Me.btnmedterms.TabIndex = 51
        Me.btnmedterms.UseVisualStyleBackColor = True
        '
        'btnMedicalTerms
        '
        Me.btnMedicalTerms.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicalTerms.Image = CType(resources.GetObject("btnMedicalTerms.Image"), System.Drawing.Image)
        Me.btnMedicalTerms.Location = New System.Drawing.Point(515, 145)
        Me.btnMedicalTerms.Name = "btnMedicalTerms"
        Me.btnMedicalTerms.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicalTerms.TabIndex = 62
        Me.btnMedicalTerms.UseVisualStyleBackColor = True
        '
        'btnSymptomChecker
        '
        Me.btnSymptomChecker.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSymptomChecker.Image = CType(resources.GetObject("btnSymptomChecker.Image"), System.Drawing.Image)
        Me.btnSymptomChecker.Location = New System.Drawing.Point(515, 204)
        Me.btnSymptomChecker.Name = "btnSymptomChecker"
        Me.btnSymptomChecker.Size = New System.Drawing.Size(115, 40)
        Me.btnSymptomChecker.TabIndex = 66
        Me.btnSymptomChecker.UseVisualStyleBackColor = True
        '
        'btnAcademyofPediatrics
        '
        Me.btnAcademyofPediatrics.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAcademyofPediatrics.Image = CType(resources.GetObject("btnAcademyofPediatrics.Image"), System.Drawing.Image)
        Me.btnAcademyofPediatrics.Location = New System.Drawing.Point(515, 322)
        Me.btnAcademyofPediatrics.Name = "btnAcademyofPediatrics"
        Me.btnAcademyofPediatrics.Size = New System.Drawing.Size(115, 40)
        Me.btnAcademyofPediatrics.TabIndex = 73
        Me.btnAcademyofPediatrics.UseVisualStyleBackColor = True
        '
        'btnHumanGenome
        '
        Me.btnHumanGenome.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHumanGenome.Image = CType(resources.GetObject("btnHumanGenome.Image"), System.Drawing.Image)
        Me.btnHumanGenome.Location = New System.Drawing.Point(348, 322)
        Me.btnHumanGenome.Name = "btnHumanGenome"
        Me.btnHumanGenome.Size = New System.Drawing.Size(115, 40)
        Me.btnHumanGenome.TabIndex = 72
        Me.btnHumanGenome.UseVisualStyleBackColor = True
        '
        'btnWebMD
        '
        Me.btnWebMD.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWebMD.Image = CType(resources.GetObject("btnWebMD.Image"), System.Drawing.Image)
        Me.btnWebMD.Location = New System.Drawing.Point(14, 86)
        Me.btnWebMD.Name = "btnWebMD"
        Me.btnWebMD.Size = New System.Drawing.Size(115, 40)
        Me.btnWebMD.TabIndex = 55
        Me.btnWebMD.UseVisualStyleBackColor = True
        '
        'btnAmericanMedicalAssoc
        '
        Me.btnAmericanMedicalAssoc.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAmericanMedicalAssoc.Image = CType(resources.GetObject("btnAmericanMedicalAssoc.Image"), System.Drawing.Image)
        Me.btnAmericanMedicalAssoc.Location = New System.Drawing.Point(14, 145)
        Me.btnAmericanMedicalAssoc.Name = "btnAmericanMedicalAssoc"
        Me.btnAmericanMedicalAssoc.Size = New System.Drawing.Size(115, 40)
        Me.btnAmericanMedicalAssoc.TabIndex = 59
        Me.btnAmericanMedicalAssoc.UseVisualStyleBackColor = True
        '
        'btnMedicalWorldSearch
        '
        Me.btnMedicalWorldSearch.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicalWorldSearch.Image = CType(resources.GetObject("btnMedicalWorldSearch.Image"), System.Drawing.Image)
        Me.btnMedicalWorldSearch.Location = New System.Drawing.Point(14, 204)
        Me.btnMedicalWorldSearch.Name = "btnMedicalWorldSearch"
        Me.btnMedicalWorldSearch.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicalWorldSearch.TabIndex = 63
        Me.btnMedicalWorldSearch.UseVisualStyleBackColor = True
        '
        'btnMedlinePlus
        '
        Me.btnMedlinePlus.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedlinePlus.Image = CType(resources.GetObject("btnMedlinePlus.Image"), System.Drawing.Image)
        Me.btnMedlinePlus.Location = New System.Drawing.Point(14, 322)
        Me.btnMedlinePlus.Name = "btnMedlinePlus"
        Me.btnMedlinePlus.Size = New System.Drawing.Size(115, 40)
        Me.btnMedlinePlus.TabIndex = 70
        Me.btnMedlinePlus.UseVisualStyleBackColor = True
        '
        'btnMayoClinic
        '
        Me.btnMayoClinic.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMayoClinic.Image = CType(resources.GetObject("btnMayoClinic.Image"), System.Drawing.Image)
        Me.btnMayoClinic.Location = New System.Drawing.Point(181, 322)
        Me.btnMayoClinic.Name = "btnMayoClinic"
        Me.btnMayoClinic.Size = New System.Drawing.Size(115, 40)
        Me.btnMayoClinic.TabIndex = 71
        Me.btnMayoClinic.UseVisualStyleBackColor = True
        '
        'btnMedicalMatrix
        '
        Me.btnMedicalMatrix.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicalMatrix.Image = CType(resources.GetObject("btnMedicalMatrix.Image"), System.Drawing.Image)
        Me.btnMedicalMatrix.Location = New System.Drawing.Point(348, 90)
        Me.btnMedicalMatrix.Name = "btnMedicalMatrix"
        Me.btnMedicalMatrix.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicalMatrix.TabIndex = 57
        Me.btnMedicalMatrix.UseVisualStyleBackColor = True
        '
        'btnMedicalDictionary
        '
        Me.btnMedicalDictionary.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedicalDictionary.Image = CType(resources.GetObject("btnMedicalDictionary.Image"), System.Drawing.Image)
        Me.btnMedicalDictionary.Location = New System.Drawing.Point(181, 204)
        Me.btnMedicalDictionary.Name = "btnMedicalDictionary"
        Me.btnMedicalDictionary.Size = New System.Drawing.Size(115, 40)
        Me.btnMedicalDictionary.TabIndex = 64
        Me.btnMedicalDictionary.UseVisualStyleBackColor = True
        '
        'btnAAMCMedicalSchools
        '
        Me.btnAAMCMedicalSchools.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAAMCMedicalSchools.Image = CType(resources.GetObject("btnAAMCMedicalSchools.Image"), System.Drawing.Image)
        Me.btnAAMCMedicalSchools.Location = New System.Drawing.Point(348, 204)
        Me.btnAAMCMedicalSchools.Name = "btnAAMCMedicalSchools"
        Me.btnAAMCMedicalSchools.Size = New System.Drawing.Size(115, 40)
        Me.btnAAMCMedicalSchools.TabIndex = 65
        Me.btnAAMCMedicalSchools.UseVisualStyleBackColor = True
        '
        'btnAmericanCancerSociety
        '
        Me.btnAmericanCancerSociety.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAmericanCancerSociety.Image = CType(resources.GetObject("btnAmericanCancerSociety.Image"), System.Drawing.Image)
        Me.btnAmericanCancerSociety.Location = New System.Drawing.Point(515, 263)
        Me.btnAmericanCancerSociety.Name = "btnAmericanCancerSociety"
        Me.btnAmericanCancerSociety.Size = New System.Drawing.Size(115, 40)
        Me.btnAmericanCancerSociety.TabIndex = 69
        Me.btnAmericanCancerSociety.UseVisualStyleBackColor = True
        '
        'btnmedscape
        '
        Me.btnmedscape.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmedscape.Image = CType(resources.GetObject("btnmedscape.Image"), System.Drawing.Image)
        Me.btnmedscape.Location = New System.Drawing.Point(14, 263)
        Me.btnmedscape.Name = "btnmedscape"
        Me.btnmedscape.Size = New System.Drawing.Size(115, 40)
        Me.btnmedscape.TabIndex = 67
        Me.btnmedscape.UseVisualStyleBackColor = True
        '
        'btnBritishMedicalJournal
        '
        Me.btnBritishMedicalJournal.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBritishMedicalJournal.Image = CType(resources.GetObject("btnBritishMedicalJournal.Image"), System.Drawing.Image)
        Me.btnBritishMedicalJournal.Location = New System.Drawing.Point(348, 145)
        Me.btnBritishMedicalJournal.Name = "btnBritishMedicalJournal"
        Me.btnBritishMedicalJournal.Size = New System.Drawing.Size(115, 40)
        Me.btnBritishMedicalJournal.TabIndex = 61
        Me.btnBritishMedicalJournal.UseVisualStyleBackColor = True
        '
        'btnMedHelp
        '
        Me.btnMedHelp.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedHelp.Image = CType(resources.GetObject("btnMedHelp.Image"), System.Drawing.Image)
        Me.btnMedHelp.Location = New System.Drawing.Point(181, 263)
        Me.btnMedHelp.Name = "btnMedHelp"
        Me.btnMedHelp.Size = New System.Drawing.Size(115, 40)
        Me.btnMedHelp.TabIndex = 68
        Me.btnMedHelp.UseVisualStyleBackColor = True
        '
        'btnemedicine
        '
        Me.btnemedicine.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnemedicine.Image = CType(resources.GetObject("btnemedicine.Image"), System.Drawing.Image)
        Me.btnemedicine.Location = New System.Drawing.Point(181, 145)
        Me.btnemedicine.Name = "btnemedicine"
        Me.btnemedicine.Size = New System.Drawing.Size(115, 40)
        Me.btnemedicine.TabIndex = 60
        Me.btnemedicine.UseVisualStyleBackColor = True
        '
        'frmStartMenuShortcuts
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(652, 473)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmStartMenuShortcuts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Start Menu Shortcuts"
        Me.GroupBox1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutSyreLinNFLEditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SyreLinWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnHarvardMedicalSchool As System.Windows.Forms.Button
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
End Class
