''' <summary>
''' Drives the link generator form through the Window helper: each test fills in ASIN, partner id
''' and code type, presses start, then checks the generated fields, progress bar, clipboard, link
''' state and the captions of the boxes Window closed. The Collection attribute keeps these tests
''' from running in parallel with others in the Window collection, since they share the open forms
''' and the clipboard.
''' </summary>
<Collection("Window")>
Public Class LinkGeneratorTests

    ''' <summary>
    ''' Later tests derive the other ASIN and partner id cases from these two with Replace, so both
    ''' must contain those substrings literally.
    ''' </summary>
    Private Const Image As String = "http://images-eu.amazon.com/images/P/3150000017.www.lorravo.net.jpg"
    Private Const Link As String = "http://www.amazon.de/exec/obidos/ASIN/3150000017/ref=nosim/meintag-21"

    <Fact>
    Public Sub GeneratesHtmlCodeWithTheTitleFromTheSearch()
        Using window As New Window()
            window.Generate("3150000017", "meintag-21", "HTML (Websites)")
            Assert.Equal(Link, window.Field("txturl").Text)
            Assert.Equal("<a href=""" & Link & """>Dein Text</a>", window.Field("txthtml").Text)
            ' The alt and title text is the catalog title of 3150000017, so this holds only while
            ' that item stays in the catalog.
            Assert.Equal("<a href=""" & Link & """><img src=""" & Image & """ alt=""Faust. Der Tragödie erster Teil"" title=""Faust. Der Tragödie erster Teil"" /></a>", window.Field("txtBildlink").Text)
            ' A full progress bar and no recorded box caption mark a run without errors.
            Assert.Equal(100, CType(window.Field("pbFortschritt"), ProgressBar).Value)
            Assert.Empty(window.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub GeneratesBBCode()
        Using window As New Window()
            window.Generate("3150000017", "meintag-21", "BB (Foren)")
            Assert.Equal("[url]" & Link & "[/url]", window.Field("txturl").Text)
            Assert.Equal("[url=" & Link & "]Dein Text[/url]", window.Field("txthtml").Text)
            Assert.Equal("[url=" & Link & "][img]" & Image & "[/img][/url]", window.Field("txtBildlink").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnASINOutsideTheCatalogGetsLinksButNoImageLink()
        Using window As New Window()
            ' This ASIN is not in the catalog, yet the plain links are still built from the typed
            ' text; only the image link, which needs the found item, stays empty.
            window.Generate("3150000018", "meintag-21", "HTML (Websites)")
            Assert.Equal(Link.Replace("3150000017", "3150000018"), window.Field("txturl").Text)
            Assert.Equal("", window.Field("txtBildlink").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyPartnerIdBecomesTheDefaultAndStays()
        Using window As New Window()
            window.Generate("3150000017", "", "HTML (Websites)")
            Assert.Equal("lorravo-21", window.Field("txtPartnerID").Text)
            Assert.Equal(Link.Replace("meintag-21", "lorravo-21"), window.Field("txturl").Text)
        End Using
    End Sub

    <Theory>
    <InlineData("", "Fehlende ASIN")>
    <InlineData("315000001", "Fehlerhafte ASIN")>
    Public Sub AMissingOrShortASINShowsAnErrorAndClearsTheLinks(ByVal asin As String, ByVal caption As String)
        Using window As New Window()
            ' The first run fills the fields, so the checks below prove the bad ASIN clears them;
            ' the single-element caption list also shows that only the second run opened a box.
            window.Generate("3150000017", "", "HTML (Websites)")
            window.Generate(asin, "", "HTML (Websites)")
            Assert.Equal({caption}, window.Messages)
            Assert.Equal("", window.Field("txturl").Text & window.Field("txthtml").Text & window.Field("txtBildlink").Text)
            Assert.False(window.Field("pbFortschritt").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CopyPutsTheFieldOnTheClipboardAndAnEmptyFieldShowsAnError()
        Using window As New Window()
            ' Nothing is generated yet, so the HTML field is empty and copying it opens a box
            ' titled Fehler.
            window.Click("btnhtmlkopieren")
            Assert.Equal({"Fehler"}, window.Messages)
            window.Generate("3150000017", "meintag-21", "HTML (Websites)")
            window.Click("btnKopieren")
            Assert.Equal(Link, Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub TheDirectLinkIsMarkedVisitedUntilTheNextGenerate()
        Using window As New Window()
            window.Generate("3150000017", "meintag-21", "HTML (Websites)")
            window.Click("llDirektlink")
            Dim link As LinkLabel = CType(window.Field("llDirektlink"), LinkLabel)
            Assert.True(link.LinkVisited)
            ' Where no browser can be started, the failure is shown in a box without a caption.
            Assert.All(window.Messages, Sub(caption) Assert.Equal("", caption))
            window.Generate("3150000017", "meintag-21", "HTML (Websites)")
            Assert.False(link.LinkVisited)
        End Using
    End Sub

    <Fact>
    Public Sub InfoOpensTheInfoDialog()
        Using window As New Window()
            window.Click("btnInfo")
            ' The info form must be modeless, because Window's timer closes every modal form
            ' during Click; it is closed here since Dispose only disposes the main form.
            Dim info As Form = Application.OpenForms("Info")
            Assert.True(info.Visible)
            info.Close()
        End Using
    End Sub

End Class
