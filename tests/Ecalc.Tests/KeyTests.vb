Imports System.IO
Imports System.Reflection
Imports CyteVel.net

''' <summary>
''' The licence dialog's jobs, with the licence manager's stand-in, each in a new working folder.
''' </summary>
Public Class KeyTests
    Implements IDisposable

    Private ReadOnly before As String = Environment.CurrentDirectory
    ''' <summary>
    ''' Each test gets a fresh random temp folder as its working directory, because Key reads and
    ''' writes License.lic by a relative name; Dispose restores the old directory and deletes the
    ''' folder with its file.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = before
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub LoadReportsAMissingLicenceFileThenOffersRegister()
        Using key As New Key
            Assert.Contains("License.lic", Answering(Sub() key.Show())(0))
            Assert.True(key.btnRegister.Visible And key.btnExit.Visible)
            Assert.NotNull(key.BackgroundImage)
        End Using
    End Sub

    <Fact>
    Public Sub LoadHandsTheFirstLineOfTheLicenceFileToTheManagerAndShowsItsRefusal()
        File.WriteAllLines("License.lic", {"KEY-1", "KEY-2"})
        Using key As New Key
            Dim refusal As String = Answering(Sub() key.Show()).Single()
            Assert.Contains("""KEY-1""", refusal)
            Assert.NotEqual(DialogResult.OK, key.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub RegisterShowsTheKeyEntry()
        Using key As New Key
            Answering(Sub() key.Show())
            key.btnRegister.PerformClick()
            Assert.True(key.txtKey.Visible And key.btnValidate.Visible And key.LinkLabel1.Visible)
            Assert.False(key.btnRegister.Visible Or key.Label2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SubmitKeyWritesTheLicenceFileAndShowsTheRefusal()
        Using key As New Key
            Answering(Sub() key.Show())
            key.btnRegister.PerformClick()
            key.txtKey.Text = "ABCD-1234"
            Assert.Contains("""ABCD-1234""", Answering(Sub() key.btnValidate.PerformClick()).Single())
            Assert.Equal({"ABCD-1234"}, File.ReadAllLines("License.lic"))
            Assert.Equal("", key.txtKey.Text)
            Assert.NotEqual(DialogResult.OK, key.DialogResult)
            Assert.Contains("""""", Answering(Sub() key.btnValidate.PerformClick()).Single())
            Assert.Equal({""}, File.ReadAllLines("License.lic"))
        End Using
    End Sub

    <Fact>
    Public Sub LinksReportWhatTheSystemCannotOpen()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Using key As New Key
            Answering(Sub() key.Show())
            ' With no program on the path, nothing can open a web or mail address.
            Environment.SetEnvironmentVariable("PATH", "")
            Try
                For Each link As LinkLabel In {key.LinkLabel1, key.LinkLabel2}
                    Dim args As New LinkLabelLinkClickedEventArgs(link.Links(0))
                    ' OnLinkClicked is protected, so reflection raises the click as a user would;
                    ' each link must answer with a message box when its address can't be opened.
                    Assert.NotEmpty(Answering(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(link, {args})))
                Next
            Finally
                Environment.SetEnvironmentVariable("PATH", path)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Form1ShowsKeyFirstAndBuildsNoWindowWhenKeyIsLeft()
        Dim form1 As Ecalcv13.Form1 = Nothing
        Dim shown As List(Of String) = Answering(Sub() form1 = New Ecalcv13.Form1, GetType(Key))
        Assert.Equal("CyteVel.net License Manager", shown.Last())
        Assert.Null(form1.txtList)
        Assert.Empty(form1.Controls)
        form1.Dispose()
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgramsForms()
        Using key As New Key
            Answering(Sub() key.Show())
            key.btnExit.PerformClick()
            Assert.True(key.IsDisposed)
            ' Take the quit message that Application.Exit posts, so that later dialogs stay open.
            Application.DoEvents()
        End Using
    End Sub
End Class
