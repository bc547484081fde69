' Places Internet shortcut files on the current user's desktop for a fixed list of medical
' reference sites. Each site button's Click handler passes a display title and an address to
' CreateShortcut. That method builds the file path from the desktop folder and writes the two-line
' .url format that the Windows shell reads. No state is kept between clicks, so buttons can be
' pressed in any order and repeatedly. The menu items close the form, open the product site in a
' browser or show the about box, and OK and Cancel both just close the form.
Imports System.IO
Public Class frmDesktopShortcuts
    ''' <summary>
    ''' Writes Title.url into the desktop folder, using the title unchanged as the file name. For
    ''' example, Title "Med Help" yields the file Med Help.url on the desktop, so a title must
    ''' contain only characters legal in a file name or File.CreateText throws. CreateText replaces
    ''' any existing file of that name, so clicking the same button twice leaves one shortcut
    ''' holding the latest address.
    ''' </summary>
    Public Sub CreateShortcut(ByVal Title As String, ByVal URL As String)
        ' DesktopDirectory resolves to the physical folder behind the current user's desktop, so
        ' the file appears among the desktop items.
        Dim Desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim objWrite As StreamWriter
        objWrite = File.CreateText(Desktop & "\" & Title & ".url")
        ' The [InternetShortcut] section header must come first, because the shell reads the URL
        ' key only inside that section; swapping these two writes would leave a shortcut with no
        ' target.
        objWrite.WriteLine("[InternetShortcut]")
        objWrite.WriteLine("URL=" & URL)
        ' Closing flushes the buffered text to disk and releases the file; until then the shortcut
        ' may be empty or held open.
        objWrite.Close()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub KidsNetLinksWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsNetLinksWebsiteToolStripMenuItem.Click
        ' Starts the browser from a fixed install path with the product site as its argument,
        ' instead of letting the shell choose the default browser; Process.Start throws if no
        ' executable exists at that path.
        Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.productsite.example")
    End Sub

    Private Sub AboutKidsNetLinksNFLEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsNetLinksNFLEditionToolStripMenuItem.Click
        ' Show is modeless, so the about box opens without blocking this form and the user can
        ' keep creating shortcuts.
        AboutBox1.Show()
    End Sub

    Private Sub btnmedterms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmedterms.Click
        ' Every site button follows this pattern: a fixed title, which becomes the file name, and
        ' the site address, passed straight to CreateShortcut.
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
        CreateShortcut("Family Doctor org", "http://familydoctor.org")
    End Sub

    Private Sub btnMedicalMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedicalMatrix.Click
        CreateShortcut("Medical Matrix", "http://www.medmatrix.org/")
    End Sub

    Private Sub btnBritishMedicalJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBritishMedicalJournal.Click
        CreateShortcut("British Medical Journal", "http://www.bmj.com/")
    End Sub

    Private Sub btnAAMCMedicalSchools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAAMCMedicalSchools.Click
        CreateShortcut("AAMC Medical Schools", "http://www.aamc.org/medicalschools.htm")
    End Sub

    Private Sub btnHarvardMedicalSchool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHarvardMedicalSchool.Click
        ' Only the title decides the file name; the address plays no part in it, so two buttons
        ' sharing a title would overwrite each other's file.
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
        ' An address may include a path below the host, as here; it is written to the URL line
        ' exactly as given.
        CreateShortcut("Symptom Checker", "http://symptoms.webmd.com/symptomchecker")
    End Sub

    Private Sub btnAmericanCancerSociety_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmericanCancerSociety.Click
        CreateShortcut("American Cancer Society", "http://www.cancer.org/")
    End Sub

    Private Sub btnAcademyofPediatrics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcademyofPediatrics.Click
        CreateShortcut("Academy of Pediatrics", "http://www.aap.org/")
    End Sub

    ''' <summary>
    ''' OK and Cancel behave identically and create nothing themselves, because each shortcut is
    ''' already written at the moment its site button is clicked.
    ''' </summary>
    Private Sub btnOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
