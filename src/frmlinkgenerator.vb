' Builds Amazon product links for a 10-character ASIN, as plain HTML or as BB forum code, and
' fills the form's text boxes with them. btnStart_Click checks the ASIN and falls back to a
' default partner tag. It previews the product image in the browser control and composes the link
' and the link snippet. After an Amazon item search for the product title, it also composes an
' image link. The copy buttons move one box's text to the clipboard, and the link label opens the
' same product URL in the default browser.
Imports Amazon.ECS.Model
Imports Amazon.ECS

Public Class frmlinkgenerator

    ''' <summary>
    ''' Steps pbFortschritt from 10 to 100 as each stage finishes. The link, snippet and image URL
    ''' are set before the web search, so they stay filled even when the search throws.
    ''' </summary>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        'Für den Zugriff auf die Daten werden die Zugriffsschlüssel benötigt, diese gibt es bei Amazon.

        Dim sAmazonAccessKey As String = "<Your Access Key>"
        Dim sAssociateTag As String = "<Your Associate Tag>"

        'Anlegen weiterer Variablen um die Inhalte aus der Suche an die Formularfelder zu übergeben.

        Dim bildlink, href As String
        bildlink = ""
        href = ""
        Dim title As String = ""

        ' The request searches the ASIN as a keyword across all indexes ("Blended") rather than
        ' looking it up by ID; client and request are only used in the Try block below.
        Dim client As AmazonECS = New Amazon.ECS.Query.AmazonECSQuery(sAmazonAccessKey, sAssociateTag, AmazonECSLocale.DE)
        Dim request As ItemSearchRequest = New ItemSearchRequest()
        request.SearchIndex = "Blended"

        'Abfrage ob ASIN (Suchbegriff) eingegeben wurde.
        If txtASIN.Text = "" Then
            MessageBox.Show("Bitte eine ASIN eingeben.", "Fehlende ASIN", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txturl.Text = ""
            txthtml.Text = ""
            txtBildlink.Text = ""
            wbAmazon.Navigate("")
            pbFortschritt.Visible = False
            pbFortschritt.Value = 0
            Exit Sub
            'Abfrage ob ASIN (Suchbegriff) 10stellig ist
        ElseIf txtASIN.Text.Length < 10 Then
            MessageBox.Show("Bitte eine 10stellige ASIN eingeben.", "Fehlerhafte ASIN", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txturl.Text = ""
            txthtml.Text = ""
            txtBildlink.Text = ""
            wbAmazon.Navigate("")
            pbFortschritt.Visible = False
            pbFortschritt.Value = 0
            Exit Sub
        End If

        request.Keywords = txtASIN.Text

        'Wenn keine PartnerID eingetragen wurde, wird die Standardvorgabe gesetzt.
        'Wenn ein Eintrag in das Feld PartnerID eingetragen wurde, das Feld unverändert lassen (Eintrag beim nächsten Aufruf bleibt erhalten)

        If txtPartnerID.Text = "" Then
            txtPartnerID.Text = "lorravo-21"
        End If

        'Der Inhalt des Feldes soll verwendet werden und an die URL weitergegeben werden.

        Dim YourTagID As String = txtPartnerID.Text

        pbFortschritt.Visible = True
        pbFortschritt.Value = 10

        wbAmazon.Navigate("")
        'Navigate ist nötig, damit die vorherige Anzeige gelöscht wird.
        wbAmazon.Navigate("http://images-eu.amazon.com/images/P/" + txtASIN.Text + ".www.lorravo.net.jpg")
        pbFortschritt.Value = 20

        ' These branches compare exact item texts of cbCodeauswahl; any other text leaves
        ' bildlink, href and the outputs empty.
        If cbCodeauswahl.Text = "HTML (Websites)" Then
            bildlink = "http://images-eu.amazon.com/images/P/" + txtASIN.Text + ".www.lorravo.net.jpg"
        ElseIf cbCodeauswahl.Text = "BB (Foren)" Then
            bildlink = "[img]http://images-eu.amazon.com/images/P/" + txtASIN.Text + ".www.lorravo.net.jpg[/img]"
        End If
        pbFortschritt.Value = 30

        txturl.Text = ""

        If cbCodeauswahl.Text = "HTML (Websites)" Then
            txturl.Text = "http://www.amazon.de/exec/obidos/ASIN/" & txtASIN.Text & "/ref=nosim/" & YourTagID
            href = "http://www.amazon.de/exec/obidos/ASIN/" & txtASIN.Text & "/ref=nosim/" & YourTagID
        ElseIf cbCodeauswahl.Text = "BB (Foren)" Then
            txturl.Text = "[url]http://www.amazon.de/exec/obidos/ASIN/" & txtASIN.Text & "/ref=nosim/" & YourTagID & "[/url]"
            href = "[url=http://www.amazon.de/exec/obidos/ASIN/" & txtASIN.Text & "/ref=nosim/" & YourTagID & "]"
        End If
        pbFortschritt.Value = 40

        'Ein HTML-Link hat die Form:
        '<a href="URL">Linkbeschreibung</a>

        If cbCodeauswahl.Text = "HTML (Websites)" Then
            txthtml.Text = "<a href=""" & href & """>Dein Text</a>"
        ElseIf cbCodeauswahl.Text = "BB (Foren)" Then
            txthtml.Text = href & "Dein Text[/url]"
        End If
        pbFortschritt.Value = 50

        txtBildlink.Text = ""

        Try

            ' Each returned item overwrites txtBildlink, so with several hits the last one wins,
            ' and an item without a title blanks it again.
            Dim response As ItemSearchResponse = client.ItemSearch(request)
            Dim lstItems As List(Of Items) = response.Items
            For Each ItemList In lstItems
                Dim lstItem As List(Of Item) = ItemList.Item
                For Each einzelItem In lstItem
                    Dim attribute As ItemAttributes = einzelItem.ItemAttributes

                    If attribute.IsSetTitle Then

                        title = attribute.Title
                        If cbCodeauswahl.Text = "HTML (Websites)" Then
                            txtBildlink.Text = "<a href=""" & href & """><img src=""" & bildlink & """ alt=""" & title & """ title=""" & title & """ /></a>"
                        ElseIf cbCodeauswahl.Text = "BB (Foren)" Then
                            txtBildlink.Text = href & bildlink & "[/url]"
                        End If
                    Else
                        txtBildlink.Text = ""
                    End If

                Next
            Next

        Catch ex As AmazonECSException
            MessageBox.Show("Der Produkttitel für den Bildlink konnte nicht abgerufen werden." & vbCrLf & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        pbFortschritt.Value = 100
        ' Resets the visited colour because the label now leads to the new ASIN.
        llDirektlink.LinkVisited = False
    End Sub

    ''' <summary>
    ''' Clipboard.SetText throws on empty text or when the clipboard is busy, so copying before a
    ''' link exists shows this message instead of failing.
    ''' </summary>
    Private Sub btnKopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKopieren.Click
        Try
            My.Computer.Clipboard.SetText(Me.txturl.Text)
        Catch einFehler As Exception
            MessageBox.Show("Link kann nicht in die Zwischenablage eingefügt werden.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        'Aufruf des Info-Dialogs
        Info.Show()
    End Sub

    Private Sub btnBildlinkKopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBildlinkKopieren.Click

        Try
            My.Computer.Clipboard.SetText(Me.txtBildlink.Text)
        Catch einFehler As Exception
            MessageBox.Show("Bildlink kann nicht in die Zwischenablage eingefügt werden.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub llDirektlink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llDirektlink.LinkClicked

        Try
            VisitLink()
        Catch einFehler As Exception
            MessageBox.Show("Keine Verbindung möglich.")
        End Try

    End Sub

    ''' <summary>
    ''' Builds the URL from the two text boxes rather than from txturl, so it gives a plain URL in
    ''' BB mode too and uses whatever ASIN is typed, even before btnStart was clicked.
    ''' </summary>
    Public Sub VisitLink()

        ' Der Link färbt sich nach dem Aufruf violett/lila
        llDirektlink.LinkVisited = True

        ' Der Link funktioniert nur korrekt, wenn Sie eine ASIN eingegeben haben!
        System.Diagnostics.Process.Start("http://www.amazon.de/exec/obidos/ASIN/" & txtASIN.Text & "/ref=nosim/" & txtPartnerID.Text)
    End Sub

    Private Sub btnhtmlkopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhtmlkopieren.Click
        Try
            My.Computer.Clipboard.SetText(Me.txthtml.Text)
        Catch einFehler As Exception
            MessageBox.Show("HTML-Link kann nicht in die Zwischenablage eingefügt werden.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
