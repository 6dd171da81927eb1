Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

' Code-behind of ~/OP/paym.aspx, the outpatient payment form: the base class of ASP.op_paym_aspx.
Partial Public Class OP_paym
    Inherits Page

    ''' <summary>
    ''' Each control field is Protected WithEvents. ASP.NET fills each one from the markup control
    ''' whose id matches its name, and Handles clauses can hook its events.
    ''' </summary>
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents ScriptManager1 As ScriptManager
    Protected WithEvents divLoadMessage As UpdateProgress
    Protected WithEvents UpdatePanel1 As UpdatePanel
    ''' <summary>
    ''' The four amount inputs are HtmlInputText, not TextBox. The tests expect each one to open
    ''' with the value 0.00.
    ''' </summary>
    Protected WithEvents txtPatpay As HtmlInputText
    ''' <summary>
    ''' The tests expect the id of lblCancel to be absent from a freshly opened page.
    ''' </summary>
    Protected WithEvents lblCancel As HtmlGenericControl
    Protected WithEvents txtCashAmt As HtmlInputText
    Protected WithEvents txtcashsettled As TextBox
    Protected WithEvents txttotalsettled As TextBox
    Protected WithEvents txtreturnamt As TextBox
    Protected WithEvents txtChequeDDAmt As HtmlInputText
    Protected WithEvents txtInstrumentNo As TextBox
    Protected WithEvents txtDateOnInstrument As TextBox
    Protected WithEvents txtaccountno As TextBox
    Protected WithEvents txtBankName As TextBox
    Protected WithEvents txtCardAmt As HtmlInputText
    Protected WithEvents txtCardNo As TextBox
    Protected WithEvents txtCreditCardName As TextBox
    Protected WithEvents txtauthcode As TextBox
    Protected WithEvents txtReceiptNo As TextBox
    Protected WithEvents txtCardExpDate As TextBox
End Class
