Imports System.IO
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test drives a dialog by clicking its controls, then checks the file the click left behind
''' or whether the form was disposed. The assembly attribute above turns off parallel runs because
''' tests share files on disk and Application.OpenForms.
''' </summary>
Public Class DialogTests

    ''' <summary>Reads the shortcut that a dialog wrote, joined as the dialogs join it, and deletes it.</summary>
    Private Shared Function TakeShortcut(ByVal folder As Environment.SpecialFolder, ByVal title As String) As String()
        ' The expected file is the shortcut title plus ".url", inside the given special folder.
        Dim file As String = Environment.GetFolderPath(folder) & "/" & title & ".url"
        Dim lines As String() = IO.File.ReadAllLines(file)
        ' The file is deleted before the caller compares its lines, so a failing assertion still
        ' leaves no stale shortcut for the next run.
        IO.File.Delete(file)
        Return lines
    End Function

    <Fact>
    Public Sub DesktopShortcutsButtonWritesUrlFileOnDesktop()
        ' Using disposes the form right after the click, so the handler must have written the file
        ' before it returns.
        Using f As New frmDesktopShortcuts()
            f.Show()
            f.btnMayoClinic.PerformClick()
        End Using
        ' Equality on the whole array means the file must hold exactly these two lines: the
        ' section header, then the URL line.
        Assert.Equal({"[InternetShortcut]", "URL=http://www.mayoclinic.com/"}, TakeShortcut(Environment.SpecialFolder.DesktopDirectory, "Mayo Clinic"))
    End Sub

    <Fact>
    Public Sub FavoritesShortcutsButtonWritesUrlFileInFavorites()
        Using f As New frmFavoritesShortcuts()
            f.Show()
            f.btnWebMD.PerformClick()
        End Using
        Assert.Equal({"[InternetShortcut]", "URL=http://www.webmd.com/"}, TakeShortcut(Environment.SpecialFolder.Favorites, "WebMD"))
    End Sub

    <Fact>
    Public Sub StartMenuShortcutsButtonWritesUrlFileInStartMenu()
        Using f As New frmStartMenuShortcuts()
            f.Show()
            f.btnMedHelp.PerformClick()
        End Using
        Assert.Equal({"[InternetShortcut]", "URL=http://www.medhelp.org/"}, TakeShortcut(Environment.SpecialFolder.StartMenu, "Med Help"))
    End Sub

    <Fact>
    Public Sub PictureButtonsSetTheLastClickedWallpaper()
        ' The test reads this file under HOME after each click, so each picture button must
        ' overwrite it with the chosen path.
        Dim saved As String = Environment.GetEnvironmentVariable("HOME") & "/.wallpaper"
        Using f As New frmDesktopBackground()
            f.Show()
            f.btnbraincancer.PerformClick()
            Dim first As String = File.ReadAllText(saved)
            ' The expected suffix uses backslashes, so the stored path is Windows-style even
            ' though HOME locates the file.
            Assert.EndsWith("\wallpaper\braincancer.bmp", first)
            f.btnmalariaparisites.PerformClick()
            ' Only the picture's file name may change between clicks; the rest of the stored path
            ' must match the first write exactly.
            Assert.Equal(first.Replace("braincancer.bmp", "malariaparasites.bmp"), File.ReadAllText(saved))
        End Using
    End Sub

    <Fact>
    Public Sub OkCancelAndFileCloseEachCloseTheirDialog()
        ' Factories give a fresh form for each click, because a form closed after Show is disposed
        ' and cannot be shown again.
        Dim dialogs As Func(Of Form)() = {Function() New frmDesktopBackground(), Function() New frmDesktopShortcuts(),
                                          Function() New frmFavoritesShortcuts(), Function() New frmStartMenuShortcuts()}
        Dim clicks As Action(Of Form)() = {
            Sub(f) CType(f.Controls.Find("btnOK", True).Single(), Button).PerformClick(),
            Sub(f) CType(f.Controls.Find("btnCancel", True).Single(), Button).PerformClick(),
            Sub(f) CType(f.Controls.OfType(Of MenuStrip)().Single().Items(0), ToolStripMenuItem).DropDownItems(0).PerformClick()}
        For Each make As Func(Of Form) In dialogs
            For i As Integer = 0 To clicks.Length - 1
                Dim dialog As Form = make()
                dialog.Show()
                clicks(i)(dialog)
                ' Closing a form opened with Show disposes it, so IsDisposed shows the click
                ' really closed the dialog.
                Assert.True(dialog.IsDisposed, dialog.Name & " stays open after click " & i)
            Next
        Next
    End Sub

    <Fact>
    Public Sub HelpAboutShowsTheProgramVersion()
        Using f As New frmFavoritesShortcuts()
            f.Show()
            ' Item 0 of Help is About. The about box outlives the disposed dialog, so it is looked
            ' up in OpenForms, and Single fails if another one is still open.
            f.HelpToolStripMenuItem.DropDownItems(0).PerformClick()
        End Using
        Dim about As AboutBox1 = Application.OpenForms.OfType(Of AboutBox1)().Single()
        Assert.True(about.Visible)
        ' The label must contain the assembly version, the same value My.Application.Info reports.
        Assert.Contains(GetType(AboutBox1).Assembly.GetName().Version.ToString(), about.lblVersion.Text)
        about.btnOK.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpWebsiteStartsTheBrowserWithTheDialogsAddress()
        Dim log As String = Environment.GetEnvironmentVariable("HOME") & "/.iexplore.log"
        ' Removing the old log means the wait below can only end on output from this click.
        File.Delete(log)
        Using f As New frmStartMenuShortcuts()
            f.Show()
            f.HelpToolStripMenuItem.DropDownItems(1).PerformClick()
        End Using
        ' The browser runs as another process, so the log is polled every 50 ms for up to 10
        ' seconds. If the log is still missing after that, ReadAllLines throws.
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do Until File.Exists(log) OrElse Date.Now > deadline
            Threading.Thread.Sleep(50)
        Loop
        Assert.Equal({"http://www.publisher.example"}, File.ReadAllLines(log))
    End Sub

    <Fact>
    Public Sub MainWindowButtonsShowTheirDialogs()
        ' Disposing the main window leaves the default-instance dialogs open, so they are found
        ' afterwards in OpenForms.
        Using main As New frmMain()
            main.Show()
            main.btnDesktopBackground.PerformClick()
            main.btnDesktopShortcuts.PerformClick()
            main.btnFavoritesShortcuts.PerformClick()
            main.btnStartMenuShortcuts.PerformClick()
        End Using
        For Each shown As Form In {CType(Application.OpenForms.OfType(Of frmDesktopBackground)().Single(), Form),
                                   Application.OpenForms.OfType(Of frmDesktopShortcuts)().Single(),
                                   Application.OpenForms.OfType(Of frmFavoritesShortcuts)().Single(),
                                   Application.OpenForms.OfType(Of frmStartMenuShortcuts)().Single()}
            Assert.True(shown.Visible)
            ' Closing each dialog keeps later Single lookups from finding leftover instances.
            shown.Close()
        Next
    End Sub
End Class
