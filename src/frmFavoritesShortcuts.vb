Imports System.IO

''' <summary>
''' Window of picture buttons; each button writes one Internet Explorer favourite for a fixed site.
''' </summary>
Public Class frmFavoritesShortcuts

    ''' <summary>
    ''' Builds the favourite as a small text file named after Title in the user's Favorites folder.
    ''' Title goes into the file name unchanged, so a title holding a backslash, colon or other
    ''' character not allowed in file names makes the path invalid and CreateText throws, with
    ''' nothing here catching it.
    ''' </summary>
    Public Sub CreateShortcut(ByVal Title As String, ByVal URL As String)
        ' Resolved on each call rather than cached, so it follows the Favorites folder of
        ' whichever user runs the program.
        Dim FPath As String = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
        Dim ShortcutStream As StreamWriter
        ' CreateText replaces any file of the same name, so clicking a button again overwrites
        ' that shortcut rather than adding a second one.
        ShortcutStream = File.CreateText(FPath & "\" & Title & ".url")
        ' The [InternetShortcut] section header has to come before the URL key, since Windows
        ' reads a .url file as an INI-style file and looks up URL inside that section.
        ShortcutStream.WriteLine("[InternetShortcut]")
        ' The URL is written exactly as passed, with no check or encoding, so the favourite opens
        ' whatever string the caller supplied.
        ShortcutStream.WriteLine("URL=" & URL)
        ' The lines are only sure to reach the file once the writer is closed.
        ShortcutStream.Close()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Closes this window, the same result as the OK and Cancel buttons below.
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    ''' <summary>
    ''' Process.Start returns as soon as the browser is launched, so the menu item does not wait for
    ''' the page to load or the browser to close.
    ''' </summary>
    Private Sub KidsNetLinksWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsNetLinksWebsiteToolStripMenuItem.Click
        ' The browser is started by its full path rather than the default handler, so this only
        ' works where Internet Explorer is at this location.
        System.Diagnostics.Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.portal.example")
    End Sub

    Private Sub AboutKidsNetLinksNFLEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsNetLinksNFLEditionToolStripMenuItem.Click
        ' Show is modeless, so this window stays usable while the about box is open.
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' btnOK is the form's AcceptButton, so Enter also ends up here.
    ''' </summary>
    Private Sub btnOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Close()
    End Sub

    ''' <summary>
    ''' btnCancel is the CancelButton with DialogResult Cancel, so Esc also ends up here.
    ''' </summary>
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Only closes the window; no favourites are removed or undone, since each button has
        ' already written its file when it was clicked.
        Close()
    End Sub
#Region " Medicine "

    ''' <summary>
    ''' Every button below passes a different title; two buttons sharing a title would overwrite
    ''' each other's favourite.
    ''' </summary>
    Private Sub btnmedterms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmedterms.Click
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
        ' Titles may contain spaces, which are allowed in Windows file names, so Medline Plus.url
        ' is created as shown.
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
        ' The favourite's name comes from the title, not the site, so this entry appears as
        ' Medical Dictionary even though it opens medilexicon.com.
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
        ' Links may point at a page deep inside a site; the whole string, path included, becomes
        ' the URL value.
        CreateShortcut("AAMC Medical Schools", "http://www.aamc.org/medicalschools.htm")
    End Sub

    Private Sub btnHarvardMedicalSchool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHarvardMedicalSchool.Click
        CreateShortcut("Harvard Medical School", "http://hms.harvard.edu/hms/home.asp")
    End Sub

    Private Sub btnHumanGenome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHumanGenome.Click
        ' Long URLs cause no trouble with the file path, because only Title goes into the file
        ' name and the link itself is written inside the file.
        CreateShortcut("Human Genome", "http://www.ornl.gov/sci/techresources/Human_Genome/medicine/medicine.shtml")
    End Sub

    Private Sub btnMedicalStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedicalStudent.Click
        CreateShortcut("Medical Student", "http://www.medicalstudent.com/")
    End Sub

    Private Sub btnStanfordSchoolofMedicine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStanfordSchoolofMedicine.Click
        CreateShortcut("Stanford School of Medicine", "http://www.med.stanford.edu/")
    End Sub

    Private Sub btnMedicalTerms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedicalTerms.Click
        ' MedTerms and Medical Terms are different titles, so they land in two separate files even
        ' though the names are close.
        CreateShortcut("Medical Terms", "http://www.umm.edu/medref/")
    End Sub

    Private Sub btnSymptomChecker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSymptomChecker.Click
        ' This link is on the same site as the WebMD button, but its distinct title Symptom
        ' Checker gives it its own file instead of replacing WebMD.url.
        CreateShortcut("Symptom Checker", "http://symptoms.webmd.com/symptomchecker")
    End Sub

    Private Sub btnAmericanCancerSociety_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmericanCancerSociety.Click
        CreateShortcut("American Cancer Society", "http://www.cancer.org/")
    End Sub

    Private Sub btnAcademyofPediatrics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcademyofPediatrics.Click
        ' Like every handler in this region, this one only picks a title and URL; all file writing
        ' is left to CreateShortcut.
        CreateShortcut("Academy of Pediatrics", "http://www.aap.org/")
    End Sub
#End Region
End Class
