Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Public Class op_paym_aspx
        Inherits Global.OP_paym

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/OP/paym.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/OP/paym.aspx"
                dependencies(1) = "~/OP/paym.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim __ctrl As HtmlTitle = New HtmlTitle()
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../css/EMRStyle.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../css/EMRPatientRecord.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlHead
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            Dim title As HtmlTitle = __BuildControl__control3()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(title)
            Dim styleLink As HtmlLink = __BuildControl__control4()
            parser.AddParsedSubObject(styleLink)
            Dim recordLink As HtmlLink = __BuildControl__control5()
            parser.AddParsedSubObject(recordLink)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 349, True))
            Dim jqueryUiLink As HtmlLink = __BuildControl__control6()
            parser.AddParsedSubObject(jqueryUiLink)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & vbCrLf & "    <style type=""text/css"">" & vbCrLf & "    .sub" & vbCrLf & "    " & vbCrLf & "   {" & vbCrLf & "       width:30%;" & vbCrLf & "       float:left;" & vbCrLf & "       margin: 5px;" & vbCrLf & "  height: 200px;" & vbCrLf & "  border-radius: 5px;" & vbCrLf & "  color:Black;" & vbCrLf & "   }" & vbCrLf & "    " & vbCrLf & "    </style>" & vbCrLf & vbCrLf))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As ScriptManager
            Dim __ctrl As ScriptManager = New ScriptManager()
            ScriptManager1 = __ctrl
            __ctrl.ID = "ScriptManager1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control7(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""divNormalMessage"">" & vbCrLf & "                    Processing.. Please Wait...</div>" & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControldivLoadMessage() As UpdateProgress
            Dim __ctrl As UpdateProgress = New UpdateProgress()
            divLoadMessage = __ctrl
            __ctrl.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control7))
            __ctrl.ID = "divLoadMessage"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPatpay() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtPatpay = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtPatpay"
            __ctrl.Value = "0.00"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "RedNumericValue")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:150px;font-size: 16px; text-align :right;border-radius: 7px;")
            CType(__ctrl, IAttributeAccessor).SetAttribute("autofill", "off")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllblCancel() As HtmlGenericControl
            Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("label")
            lblCancel = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "lblCancel"
            __ctrl.Visible = False
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "color:Red ; text-align :left ;  padding-right  :25%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtCashAmt() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtCashAmt = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtCashAmt"
            __ctrl.Value = "0.00"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "RedNumericValue")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:150px;font-size: 16px; text-align :right;")
            CType(__ctrl, IAttributeAccessor).SetAttribute("autofill", "off")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtcashsettled() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txtcashsettled = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtcashsettled"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxttotalsettled() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txttotalsettled = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txttotalsettled"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtreturnamt() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txtreturnamt = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtreturnamt"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtChequeDDAmt() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtChequeDDAmt = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtChequeDDAmt"
            __ctrl.Value = "0.00"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "RedNumericValue")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:150px;font-size: 16px;text-align :right;")
            CType(__ctrl, IAttributeAccessor).SetAttribute("autofill", "off")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtInstrumentNo() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txtInstrumentNo = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtInstrumentNo"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtDateOnInstrument() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txtDateOnInstrument = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtDateOnInstrument"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtaccountno() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txtaccountno = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtaccountno"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtBankName() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txtBankName = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtBankName"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtCardAmt() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            txtCardAmt = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtCardAmt"
            __ctrl.Value = "0.00"
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "RedNumericValue")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:150px;font-size: 16px;text-align :right; ")
            CType(__ctrl, IAttributeAccessor).SetAttribute("autofill", "off")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtCardNo() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txtCardNo = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtCardNo"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtCreditCardName() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txtCreditCardName = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtCreditCardName"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtauthcode() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txtauthcode = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtauthcode"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtReceiptNo() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txtReceiptNo = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtReceiptNo"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100%;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtCardExpDate() As TextBox
            Dim __ctrl As TextBox = New TextBox()
            txtCardExpDate = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtCardExpDate"
            CType(__ctrl, IAttributeAccessor).SetAttribute("Style", "width: 100px;")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control8(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(349, 316, True))
            Dim patPay As HtmlInputText = __BuildControltxtPatpay()
            parser.AddParsedSubObject(patPay)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(665, 325, True))
            Dim cancelLabel As HtmlGenericControl = __BuildControllblCancel()
            parser.AddParsedSubObject(cancelLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            Cash" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                          " & vbCrLf & "                                            "))
            Dim cashAmt As HtmlInputText = __BuildControltxtCashAmt()
            parser.AddParsedSubObject(cashAmt)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(990, 700, True))
            Dim cashSettled As TextBox = __BuildControltxtcashsettled()
            parser.AddParsedSubObject(cashSettled)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1690, 473, True))
            Dim totalSettled As TextBox = __BuildControltxttotalsettled()
            parser.AddParsedSubObject(totalSettled)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2163, 472, True))
            Dim returnAmt As TextBox = __BuildControltxtreturnamt()
            parser.AddParsedSubObject(returnAmt)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2635, 1026, True))
            Dim chequeDDAmt As HtmlInputText = __BuildControltxtChequeDDAmt()
            parser.AddParsedSubObject(chequeDDAmt)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3661, 646, True))
            Dim instrumentNo As TextBox = __BuildControltxtInstrumentNo()
            parser.AddParsedSubObject(instrumentNo)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4307, 463, True))
            Dim dateOnInstrument As TextBox = __BuildControltxtDateOnInstrument()
            parser.AddParsedSubObject(dateOnInstrument)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4770, 469, True))
            Dim accountNo As TextBox = __BuildControltxtaccountno()
            parser.AddParsedSubObject(accountNo)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5239, 463, True))
            Dim bankName As TextBox = __BuildControltxtBankName()
            parser.AddParsedSubObject(bankName)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5702, 1093, True))
            Dim cardAmt As HtmlInputText = __BuildControltxtCardAmt()
            parser.AddParsedSubObject(cardAmt)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6795, 641, True))
            Dim cardNo As TextBox = __BuildControltxtCardNo()
            parser.AddParsedSubObject(cardNo)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7436, 471, True))
            Dim creditCardName As TextBox = __BuildControltxtCreditCardName()
            parser.AddParsedSubObject(creditCardName)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7907, 469, True))
            Dim authCode As TextBox = __BuildControltxtauthcode()
            parser.AddParsedSubObject(authCode)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8376, 468, True))
            Dim receiptNo As TextBox = __BuildControltxtReceiptNo()
            parser.AddParsedSubObject(receiptNo)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8844, 475, True))
            Dim cardExpDate As TextBox = __BuildControltxtCardExpDate()
            parser.AddParsedSubObject(cardExpDate)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9319, 578, True))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel1() As UpdatePanel
            Dim __ctrl As UpdatePanel = New UpdatePanel()
            UpdatePanel1 = __ctrl
            __ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control8))
            __ctrl.ID = "UpdatePanel1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim __ctrl As HtmlForm = New HtmlForm()
            form1 = __ctrl
            __ctrl.ID = "form1"
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Dim scriptManager As ScriptManager = __BuildControlScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "      "))
            Dim loadMessage As UpdateProgress = __BuildControldivLoadMessage()
            parser.AddParsedSubObject(loadMessage)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""divMessage"" class=""divNormalMessage"" style=""display: none"">" & vbCrLf & "        </div>" & vbCrLf & "          "))
            Dim updatePanel As UpdatePanel = __BuildControlUpdatePanel1()
            parser.AddParsedSubObject(updatePanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As op_paym_aspx)
            InitializeCulture()
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            Dim pageHead As HtmlHead = __BuildControl__control2()
            parser.AddParsedSubObject(pageHead)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            Dim pageForm As HtmlForm = __BuildControlform1()
            parser.AddParsedSubObject(pageForm)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -913899574
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
