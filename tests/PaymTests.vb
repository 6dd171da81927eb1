Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

' Talks HTTP to ~/OP/paym.aspx as ./start.sh serves it.
Public Class PaymTests
    ''' <summary>
    ''' Every test uses this one address, and nothing in the class starts the server.
    ''' </summary>
    Private Const PageUrl As String = "http://127.0.0.1:8080/OP/paym.aspx"
    Private Shared ReadOnly Client As New HttpClient()

    ''' <summary>
    ''' Each row pairs the label text shown on the page (column 0) with the id of the input that
    ''' must sit in the table cell right after it (column 1).
    ''' </summary>
    Private Shared ReadOnly LabelledFields As String(,) = {
        {"Patient Pay", "txtPatpay"}, {"Cash", "txtCashAmt"}, {"Cash Settled", "txtcashsettled"},
        {"Total Settled", "txttotalsettled"}, {"Return Amount", "txtreturnamt"},
        {"Cheque/DD", "txtChequeDDAmt"}, {"Instrument No", "txtInstrumentNo"},
        {"Date on Instrument", "txtDateOnInstrument"}, {"Account No", "txtaccountno"},
        {"Bank Name", "txtBankName"}, {"Card", "txtCardAmt"}, {"Card No", "txtCardNo"},
        {"Card Name", "txtCreditCardName"}, {"Auth Code", "txtauthcode"},
        {"Receipt No", "txtReceiptNo"}, {"Card Exp Date", "txtCardExpDate"}}

    Private Shared Function FieldValue(page As String, id As String) As String
        ' Takes the first input tag whose id attribute equals id. The id goes into the pattern
        ' unescaped, so ids must hold no regex metacharacters.
        Dim input As String = Regex.Match(page, "<input[^>]*id=""" & id & """[^>]*>").Value
        ' Returns the HTML-decoded value attribute, so State Bank &amp; Co comes back as State
        ' Bank & Co. A missing input or value attribute yields an empty string.
        Return WebUtility.HtmlDecode(Regex.Match(input, "value=""([^""]*)""").Groups(1).Value)
    End Function

    ' Posts the fields with the view state of a freshly opened page; a partial postback is sent as PageRequestManager sends it for UpdatePanel1.
    Private Shared Function PostBack(fields As Dictionary(Of String, String), isPartial As Boolean) As HttpResponseMessage
        ' Each postback first fetches a fresh page, so the view state and event validation tokens
        ' come from a current render.
        Dim page As String = Client.GetStringAsync(PageUrl).Result
        fields("__VIEWSTATE") = FieldValue(page, "__VIEWSTATE")
        fields("__EVENTVALIDATION") = FieldValue(page, "__EVENTVALIDATION")
        If isPartial Then
            ' The value names the panel and then the control that triggered the postback. Here
            ' both are UpdatePanel1.
            fields("ScriptManager1") = "UpdatePanel1|UpdatePanel1"
            fields("__EVENTTARGET") = "UpdatePanel1"
            fields("__ASYNCPOST") = "true"
        End If
        Dim request As New HttpRequestMessage(HttpMethod.Post, PageUrl) With {.Content = New FormUrlEncodedContent(fields)}
        ' This header marks the post as asynchronous, so the reply comes back in the delta format
        ' checked in PostBackKeepsTypedValues.
        If isPartial Then request.Headers.Add("X-MicrosoftAjax", "Delta=true")
        Return Client.SendAsync(request).Result
    End Function

    <Fact>
    Public Sub OpenRendersEveryFieldAfterItsLabel()
        Dim page As String = Client.GetStringAsync(PageUrl).Result
        Assert.Contains("Processing.. Please Wait...", page)
        Assert.Contains("<div id=""UpdatePanel1"">", page)
        ' GetUpperBound(0) is the last row index, which is 15 for the 16 rows.
        For i As Integer = 0 To LabelledFields.GetUpperBound(0)
            ' The label must close its cell, and the input must open the next one.
            Assert.Matches(">\s*" & Regex.Escape(LabelledFields(i, 0)) & "\s*</td>\s*<td>\s*<input[^>]*id=""" & LabelledFields(i, 1) & """", page)
        Next
        For Each amount In {"txtPatpay", "txtCashAmt", "txtChequeDDAmt", "txtCardAmt"}
            Assert.Equal("0.00", FieldValue(page, amount))
        Next
        Assert.DoesNotContain("lblCancel", page)
    End Sub

    <Fact>
    Public Sub PostBackKeepsTypedValues()
        Dim typed As New Dictionary(Of String, String) From {
            {"txtPatpay", "1250.50"}, {"txtCashAmt", "1000.00"}, {"txtBankName", "State Bank & Co"},
            {"txtCardNo", "4111 1111"}, {"txtCardExpDate", "12/28"}}
        For Each isPartial In {True, False}
            ' Pass a copy, because PostBack adds view state and ajax fields to the dictionary it
            ' gets. On the original, those fields would join the values compared below.
            Dim response As HttpResponseMessage = PostBack(New Dictionary(Of String, String)(typed), isPartial)
            Dim body As String = response.Content.ReadAsStringAsync().Result
            Assert.Equal(HttpStatusCode.OK, response.StatusCode)
            ' A delta reply begins with the length and the panel id, as in
            ' 1234|updatePanel|UpdatePanel1|, followed by the panel's markup.
            If isPartial Then Assert.Matches("^\d+\|updatePanel\|UpdatePanel1\|", body)
            For Each field In typed
                Assert.Equal(field.Value, FieldValue(body, field.Key))
            Next
        Next
    End Sub

    <Fact>
    Public Sub MarkupInAFieldIsRefused()
        ' ASP.NET request validation rejects posted markup, and the failure comes back as a 500
        ' whose body names the exception.
        Dim response As HttpResponseMessage = PostBack(New Dictionary(Of String, String) From {{"txtBankName", "<b>x</b>"}}, False)
        Assert.Equal(HttpStatusCode.InternalServerError, response.StatusCode)
        Assert.Contains("HttpRequestValidationException", response.Content.ReadAsStringAsync().Result)
    End Sub
End Class
