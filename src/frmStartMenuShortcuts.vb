' Lets the user add web shortcuts to the current user's Start Menu by clicking buttons, each of
' which passes a fixed title and web address to one shared routine, CreateShortcut. That routine
' finds the Start Menu folder, writes a small .url text file named after the title, and closes it.
' No state is kept between clicks, so buttons can be pressed in any order or more than once. Menu
' items and the OK and Cancel buttons close the form, open the publisher's web page, or show an
' about dialog.
Imports System.IO
Imports System.Environment
Public Class frmStartMenuShortcuts
    '***************************************************************************
    Public Sub CreateShortcut(ByVal Title As String, ByVal URL As String)
        'Creates URL shortcut on the Windows Start Menu.'
        Dim StartMenuPath As String
        Dim Shortcut As StreamWriter
        ' SpecialFolder.StartMenu resolves to the Start Menu of the user running the program, not
        ' the all-users menu, and the returned path has no trailing separator, which is why a
        ' backslash is joined in explicitly below.
        StartMenuPath = Environment.GetFolderPath(SpecialFolder.StartMenu)
        Shortcut = File.CreateText(StartMenuPath & "\" & _
        Title & ".url")
        ' Windows reads .url files as INI-style text, so the [InternetShortcut] section header
        ' must come before the URL key for the shortcut to open its target.
        Shortcut.WriteLine("[InternetShortcut]")
        Shortcut.WriteLine("URL=" & URL)
        ' Closing flushes the buffered lines to disk and releases the file; without it the file
        ' could be left empty or locked.
        Shortcut.Close()
    End Sub

    ''' <summary>
    ''' Closing the form only dismisses this window; any shortcuts already written stay in the Start
    ''' Menu.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    ''' <summary>
    ''' OK does nothing beyond closing, because each site button has already written its shortcut
    ''' file when it was clicked.
    ''' </summary>
    Private Sub btnOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel also just closes and cannot undo shortcuts created earlier in the session.
    ''' </summary>
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub SyreLinWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyreLinWebsiteToolStripMenuItem.Click
        ' The browser is started by its fixed executable path with the address as an argument, so
        ' Process.Start throws if no program exists at that path.
        System.Diagnostics.Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.publisher.example")
    End Sub

    Private Sub AboutSyreLinNFLEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutSyreLinNFLEditionToolStripMenuItem.Click
        ' Show opens the about form modelessly, so this form stays usable while it is open.
        AboutBox1.Show()
    End Sub

    Private Sub btnmedterms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmedterms.Click
        ' Each site handler from here down passes a display title and an address, and the title
        ' becomes the entry's name in the Start Menu.
        CreateShortcut("MedTerms", "http://www.medterms.com/")
    End Sub

    Private Sub btnWebMD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWebMD.Click
        CreateShortcut("WebMD", "http://www.webmd.com/")
    End Sub

    Private Sub btnAmericanMedicalAssoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmericanMedicalAssoc.Click
        CreateShortcut("American Medical Assoc", "http://www.ama-assn.org/")
    End Sub

    Private Sub btnMedicalWorldSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedicalWorldSearch.Click
        CreateShortcut("Medical World Search", "http://www.mwsearch.com/")
    End Sub

    Private Sub btnmedscape_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmedscape.Click
        CreateShortcut("MedScape", "http://www.medscape.com/")
    End Sub

    Private Sub btnMedlinePlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedlinePlus.Click
        CreateShortcut("Medline Plus", "http://medlineplus.gov/")
    End Sub

    Private Sub btnMedQuestions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedQuestions.Click
        CreateShortcut("Med Questions", "http://www.medquestions.com/")
    End Sub

    Private Sub btnMedicineNet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedicineNet.Click
        CreateShortcut("Medicine Net", "http://www.medicinenet.com/")
    End Sub

    Private Sub btnemedicine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnemedicine.Click
        CreateShortcut("eMedicine", "http://www.emedicine.com/")
    End Sub

    Private Sub btnMedicalDictionary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedicalDictionary.Click
        CreateShortcut("Medical Dictionary", "http://www.medilexicon.com/")
    End Sub

    Private Sub btnMedHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedHelp.Click
        CreateShortcut("Med Help", "http://www.medhelp.org/")
    End Sub

    Private Sub btnMayoClinic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMayoClinic.Click
        CreateShortcut("Mayo Clinic", "http://www.mayoclinic.com/")
    End Sub

    Private Sub btnFamilyDoctororg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFamilyDoctororg.Click
        ' The address is written exactly as given, without a trailing slash, since CreateShortcut
        ' copies it unchanged.
        CreateShortcut("Family Doctor org", "http://familydoctor.org")
    End Sub

    Private Sub btnMedicalMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedicalMatrix.Click
        CreateShortcut("Medical Matrix", "http://www.medmatrix.org/")
    End Sub

    Private Sub btnBritishMedicalJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBritishMedicalJournal.Click
        CreateShortcut("British Medical Journal", "http://www.bmj.com/")
    End Sub

    Private Sub btnAAMCMedicalSchools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAAMCMedicalSchools.Click
        ' Addresses may point to a specific page rather than a site root; the whole string goes
        ' after "URL=".
        CreateShortcut("AAMC Medical Schools", "http://www.aamc.org/medicalschools.htm")
    End Sub

    Private Sub btnHarvardMedicalSchool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHarvardMedicalSchool.Click
        CreateShortcut("Harvard Medical School", "http://hms.harvard.edu/hms/home.asp")
    End Sub

    Private Sub btnHumanGenome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHumanGenome.Click
        CreateShortcut("Human Genome", "http://www.ornl.gov/sci/techresources/Human_Genome/medicine/medicine.shtml")
    End Sub

    Private Sub btnMedicalStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedicalStudent.Click
        CreateShortcut("Medical Student", "http://www.medicalstudent.com/")
    End Sub

    Private Sub btnStanfordSchoolofMedicine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStanfordSchoolofMedicine.Click
        CreateShortcut("Stanford School of Medicine", "http://www.med.stanford.edu/")
    End Sub

    Private Sub btnMedicalTerms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedicalTerms.Click
        CreateShortcut("Medical Terms", "http://www.umm.edu/medref/")
    End Sub

    Private Sub btnSymptomChecker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSymptomChecker.Click
        CreateShortcut("Symptom Checker", "http://symptoms.webmd.com/symptomchecker")
    End Sub

    Private Sub btnAmericanCancerSociety_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmericanCancerSociety.Click
        CreateShortcut("American Cancer Society", "http://www.cancer.org/")
    End Sub

    Private Sub btnAcademyofPediatrics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcademyofPediatrics.Click
        ' Clicking any of these buttons again rewrites the same file because the title, and thus
        ' the file name, is fixed.
        CreateShortcut("Academy of Pediatrics", "http://www.aap.org/")
    End Sub
End Class
