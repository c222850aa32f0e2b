''' <summary>Drives the link generator window as a user does, closing the message boxes it opens.</summary>
Friend Class Window
    Implements IDisposable

    Public ReadOnly Form As New frmlinkgenerator()
    ''' <summary>The captions of the message boxes that were closed, in order.</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub New()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Function Field(ByVal name As String) As Control
        Return Form.Controls(name)
    End Function

    Public Sub Generate(ByVal asin As String, ByVal partnerId As String, ByVal codeType As String)
        Field("txtASIN").Text = asin
        Field("txtPartnerID").Text = partnerId
        Field("cbCodeauswahl").Text = codeType
        Click("btnStart")
    End Sub

    ''' <summary>Clicks the button or link; a timer closes each modal box that opens meanwhile.</summary>
    Public Sub Click(ByVal name As String)
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                            Messages.Add(box.Text)
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            Dim link As LinkLabel = TryCast(Field(name), LinkLabel)
            If link Is Nothing Then
                CType(Field(name), Button).PerformClick()
            Else
                GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
            End If
            Application.DoEvents()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub
End Class
