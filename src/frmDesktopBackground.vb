''' <summary>
''' Lets the user pick a desktop wallpaper from a grid of picture buttons, and each click applies
''' one bitmap from a fixed folder at once through the Win32 SystemParametersInfo call. Every
''' picture handler builds a full path by joining a folder constant with its own file name. It
''' passes that path with the set-wallpaper action and the persist flag, and shows a message box
''' when the call returns zero. No state is kept between clicks, so the last button clicked wins,
''' and OK, Cancel and the Close menu item only close the form. The help menu opens an about form or
''' launches a browser at a fixed site.
''' </summary>
Public Class frmDesktopBackground

    ''' <summary>
    ''' Declared against the ANSI entry point, so the String path is marshalled to the system code
    ''' page; the function returns nonzero on success and zero on failure, and every picture handler
    ''' tests for that zero.
    ''' </summary>
    Declare Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfoA" (ByVal uAction As Integer, ByVal uParam As Integer, ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer
    ''' <summary>
    ''' Win32 action code for setting the desktop wallpaper: with it, lpvParam carries the image
    ''' path, and the handlers pass 0 for uParam.
    ''' </summary>
    Const SPI_SETDESKWALLPAPER = 20
    ''' <summary>
    ''' Writes the new wallpaper setting into the user profile so it is still there after the user
    ''' logs off and back on.
    ''' </summary>
    Const SPIF_UPDATEINIFILE = &H1

    ''' <summary>
    ''' The menu Close, OK and Cancel all end the same way, because the wallpaper was already
    ''' applied when a picture was clicked, so nothing is left to save or discard when the form
    ''' closes.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does not bring back an earlier wallpaper; each picture click has already written its change
    ''' to the profile before Cancel can be pressed.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Show opens the about form modelessly through its project-wide default instance, so this form
    ''' stays usable while the about form is open.
    ''' </summary>
    Private Sub AboutKidsNetLinksNFLEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsNetLinksNFLEditionToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Starts the browser executable at its fixed install path and hands it the site address as the
    ''' argument, rather than letting the shell choose the default browser.
    ''' </summary>
    Private Sub KidsNetLinksWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsNetLinksWebsiteToolStripMenuItem.Click
        ' Start a process specifying the file name as an argument.
        System.Diagnostics.Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.educational-site.example")

    End Sub

    ''' <summary>
    ''' Every picture handler below has this same shape and differs only in the file name. The file
    ''' must exist in the folder when clicked, else the call fails and a message names the path; the
    ''' button image comes from the form resources, not from this file.
    ''' </summary>
    Private Sub btnAidsVirus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAidsVirus.Click
        Dim MyFile As String
        ' The $ type character makes this a String constant. It must end in a backslash because
        ' the path is built by plain concatenation: the folder followed by aidsvirus.bmp gives
        ' ...\wallpaper\aidsvirus.bmp.
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "aidsvirus.bmp"
        ' MyFile$ refers to the same variable as MyFile, since the type character only restates
        ' String; the joined path is passed as lpvParam, and only a zero return leads to the
        ' message.
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    ''' <summary>
    ''' Same steps as above with braincancer.bmp. The folder constant is declared again inside each
    ''' handler, so moving the folder means editing every copy.
    ''' </summary>
    Private Sub btnbraincancer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbraincancer.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "braincancer.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)

    End Sub

    Private Sub btnbrainmri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbrainmri.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "brainmri.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnbrainneurons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbrainneurons.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "brainneurons.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnbrainspinalcord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbrainspinalcord.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "brainspinalcord.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnchestxray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnchestxray.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "chestxray.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    ''' <summary>
    ''' Each button loads only its own exact file name, so fluvirus.bmp here and spanishfluvirus.bmp
    ''' further down are two separate files that must both be present.
    ''' </summary>
    Private Sub btnfluvirus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfluvirus.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "fluvirus.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)

    End Sub

    ''' <summary>
    ''' From here on, the button name without its btn prefix matches the bitmap name, as with heart1
    ''' and heart1.bmp, which helps when adding or renaming a picture.
    ''' </summary>
    Private Sub btnheart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnheart1.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "heart1.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnheartangiogram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnheartangiogram.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "heartangiogram.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnhennapainted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhennapainted.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "hennapainted.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnhomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhomer.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "homer.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnhumanbrain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhumanbrain.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "humanbrain.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnhumanhost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhumanhost.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "humanhost.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btninfluenzafears_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btninfluenzafears.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "influenzafears.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnlungtumor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlungtumor.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "lungtumor.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    ''' <summary>
    ''' The handler and button are spelled malariaparisites, but the file that must exist on disk is
    ''' malariaparasites.bmp; when matching buttons to images, go by the MyFile value.
    ''' </summary>
    Private Sub btnmalariaparisites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmalariaparisites.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "malariaparasites.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnmosquito_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmosquito.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "mosquito.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnplaguebacteria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnplaguebacteria.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "plaguebacteria.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    ''' <summary>
    ''' A painting and a micrograph on the same theme are two separate buttons, and each must have
    ''' its own bitmap in the folder.
    ''' </summary>
    Private Sub btnplaguepainting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnplaguepainting.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "plaguepainting.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnratflea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnratflea.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "ratflea.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnskincancerprevention_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnskincancerprevention.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "skincancerprevention.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnspanishfluvirus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnspanishfluvirus.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "spanishfluvirus.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btnsunlight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsunlight.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "sunlight.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    Private Sub btntonguepapillae_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntonguepapillae.Click
        Dim MyFile As String
        Const Dir$ = "c:\share\kids netlinks medical edition\wallpaper\"
        MyFile = "tonguepapillae.bmp"
        If SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, Dir$ & MyFile$, SPIF_UPDATEINIFILE) = 0 Then MsgBox("The wallpaper could not be set from " & Dir$ & MyFile$)
    End Sub

    ''' <summary>
    ''' Left empty, so no folder or file check is done when the form opens; a missing bitmap only
    ''' shows up through the message when its button is clicked.
    ''' </summary>
    Private Sub frmDesktopBackground_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
