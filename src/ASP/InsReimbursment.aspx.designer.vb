Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class insurance_insreimbursment_aspx
        Inherits Global.Insurance_InsReimbursment

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Insurance/InsReimbursment.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(7) As String
                dependencies(0) = "~/Insurance/InsReimbursment.aspx"
                dependencies(1) = "~/Insurance/InsHome.master"
                dependencies(2) = "~/Insurance/InsHome.master.vb"
                dependencies(3) = "~/UIComponents/Alerts.ascx"
                dependencies(4) = "~/UIComponents/Alerts.ascx.vb"
                dependencies(5) = "~/UIComponents/ToolBar.ascx"
                dependencies(6) = "~/UIComponents/ToolBar.ascx.vb"
                dependencies(7) = "~/Insurance/InsReimbursment.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent1(ByVal __ctrl As Control)
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderContent1))
        End Sub

        Private Sub __RenderContent1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 238, 733, True)
            __w.Write(DateTime.Today.ToString("dd MMM yyyy"))
            __w.Write("');" & vbCrLf & vbCrLf & "            //$('#txtSelectedDate').val('")
            __w.Write(DateTime.Today.ToString("dd-MM-yyyy"))
            Me.WriteUTF8ResourceString(__w, 1106, 33, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpan3() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            Me.Span3 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "Span3"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 3px; padding-right: 10px;" & vbCrLf & "                                        font-weight: bold; cursor: default;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("From"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtFDate() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            Me.txtFDate = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "txtFDate"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtFDate")
            ctrl.Name = "name0"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 70px;")
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "9")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Value = ""
            CType(ctrl, IAttributeAccessor).SetAttribute("placeholder", "dd/mm/yyyy")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpan4() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            Me.Span4 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "Span4"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 3px; padding-right: 10px;" & vbCrLf & "                                        font-weight: bold; cursor: default;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("To"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtTDate() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            Me.txtTDate = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "txtTDate"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtTDate")
            ctrl.Name = "name1"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 70px;")
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "9")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Value = ""
            CType(ctrl, IAttributeAccessor).SetAttribute("placeholder", "dd/mm/yyyy")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpan1() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            Me.Span1 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "Span1"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 3px; padding-right: 10px;" & vbCrLf & "                                        font-weight: bold; cursor: default;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Patient ID"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxt_ptno() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            Me.txt_ptno = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "txt_ptno"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "txt_ptno")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "4")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%;")
            ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidTPACode() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            Me.hidTPACode = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "hidTPACode"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "TPACODE")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpan2() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            Me.Span2 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "Span2"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 3px; padding-right: 10px;" & vbCrLf & "                                        font-weight: bold; cursor: default;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Name"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtpatientname() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            Me.txtpatientname = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "txtpatientname"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtpatientname")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "5")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 98%")
            ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidInsCode() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            Me.hidInsCode = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "hidInsCode"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "INSCODE")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpan6() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("span")
            Me.Span6 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "Span6"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: 3px; padding-right: 10px;" & vbCrLf & "                                        font-weight: bold; cursor: default;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Bill #"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtBillno() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            Me.txtBillno = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "txtBillno"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "txtBillno")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "5")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 75%")
            ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnClear() As HtmlInputButton
            Dim ctrl As New HtmlInputButton()
            Me.btnClear = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "btnClear"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "7")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.Value = "Clear"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton btnClear")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px; float: left; margin-top: 1px; display: none")
            CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "return btnClear_onclick()")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnSearch0() As HtmlInputButton
            Dim ctrl As New HtmlInputButton()
            Me.btnSearch0 = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "btnSearch0"
            CType(ctrl, IAttributeAccessor).SetAttribute("tabindex", "7")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.Value = "Search"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "Search NewButton")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 60px; float: left; margin-top: 0px;")
            ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnDateMode() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            Me.hdnDateMode = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnDateMode"
            ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnrptclear() As HtmlInputButton
            Dim ctrl As New HtmlInputButton()
            Me.btnrptclear = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btnrptclear"
            ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As Control)
            Dim fromLabel As HtmlGenericControl
            Dim insCode As HtmlInputHidden
            Dim billLabel As HtmlGenericControl
            Dim billNo As HtmlInputText
            Dim clearButton, searchButton As HtmlInputButton
            Dim dateMode As HtmlInputHidden
            Dim reportClearButton As HtmlInputButton
            Dim fromDate As HtmlInputText
            Dim toLabel As HtmlGenericControl
            Dim toDate As HtmlInputText
            Dim patientIdLabel As HtmlGenericControl
            Dim patientId As HtmlInputText
            Dim tpaCode As HtmlInputHidden
            Dim nameLabel As HtmlGenericControl
            Dim patientName As HtmlInputText
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3635, 238, True))
            fromLabel = Me.__BuildControlSpan3()
            parser.AddParsedSubObject(fromLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 4%"">" & vbCrLf & "                                    "))
            fromDate = Me.__BuildControltxtFDate()
            parser.AddParsedSubObject(fromDate)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 6%; text-align: right"">" & vbCrLf & "                                    "))
            toLabel = Me.__BuildControlSpan4()
            parser.AddParsedSubObject(toLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 4%"">" & vbCrLf & "                                    "))
            toDate = Me.__BuildControltxtTDate()
            parser.AddParsedSubObject(toDate)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 10%; text-align: right"">" & vbCrLf & "                                    "))
            patientIdLabel = Me.__BuildControlSpan1()
            parser.AddParsedSubObject(patientIdLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 15%"">" & vbCrLf & "                                    "))
            patientId = Me.__BuildControltxt_ptno()
            parser.AddParsedSubObject(patientId)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            tpaCode = Me.__BuildControlhidTPACode()
            parser.AddParsedSubObject(tpaCode)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 9%; text-align: right"">" & vbCrLf & "                                    "))
            nameLabel = Me.__BuildControlSpan2()
            parser.AddParsedSubObject(nameLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 15%"">" & vbCrLf & "                                    "))
            patientName = Me.__BuildControltxtpatientname()
            parser.AddParsedSubObject(patientName)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            insCode = Me.__BuildControlhidInsCode()
            parser.AddParsedSubObject(insCode)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 8%; text-align: right;"">" & vbCrLf & "                                    "))
            billLabel = Me.__BuildControlSpan6()
            parser.AddParsedSubObject(billLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""width: 8%"">" & vbCrLf & "                                    "))
            billNo = Me.__BuildControltxtBillno()
            parser.AddParsedSubObject(billNo)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                " & vbCrLf & "                                <td style=""width: 8%"">" & vbCrLf & "                                    "))
            clearButton = Me.__BuildControlbtnClear()
            parser.AddParsedSubObject(clearButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            searchButton = Me.__BuildControlbtnSearch0()
            parser.AddParsedSubObject(searchButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            dateMode = Me.__BuildControlhdnDateMode()
            parser.AddParsedSubObject(dateMode)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            reportClearButton = Me.__BuildControlbtnrptclear()
            parser.AddParsedSubObject(reportClearButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                            </div>" & vbCrLf & "                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel1() As UpdatePanel
            Dim ctrl As New UpdatePanel()
            Me.UpdatePanel1 = ctrl
            ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control2))
            ctrl.ID = "UpdatePanel1"
            If TypeOf ctrl Is IAttributeAccessor Then CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 10px;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAppSearch() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.AppSearch = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "AppSearch"
            Dim panel As UpdatePanel
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            panel = Me.__BuildControlUpdatePanel1()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <div class=""divLoadStatus"">" & vbCrLf & "                        Processing.. Please Wait..." & vbCrLf & "                    </div>" & vbCrLf & "                "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControldivLoadMessage() As UpdateProgress
            Dim ctrl As New UpdateProgress()
            Me.divLoadMessage = ctrl
            ctrl.TemplateControl = Me
            ctrl.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control3))
            ctrl.ID = "divLoadMessage"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchListDiv() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            Me.SearchListDiv = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "SearchListDiv"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none; height: 500px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div id=""divPatientGrid"" style=""overflow: auto; width: 100%; height: 500px; padding: 15px 0px 0px 0px;"">" & vbCrLf & "                    <!--border:1px solid rgb(185, 181, 181)-->" & vbCrLf & "                </div>" & vbCrLf & "            "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                " & vbCrLf & "                " & vbCrLf & "                " & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanelFooter() As UpdatePanel
            Dim ctrl As New UpdatePanel()
            Me.UpdatePanelFooter = ctrl
            ctrl.TemplateControl = Me
            ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control4))
            ctrl.ID = "UpdatePanelFooter"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnPeriodRange() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            Me.hdnPeriodRange = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "hdnPeriodRange"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlContent2(ByVal __ctrl As Control)
            Dim appSearchDiv As HtmlGenericControl = Me.__BuildControlAppSearch()
            Dim loadMessage As UpdateProgress
            Dim searchList As HtmlGenericControl
            Dim footerPanel As UpdatePanel
            Dim periodRange As HtmlInputHidden
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(appSearchDiv)
            loadMessage = Me.__BuildControldivLoadMessage()
            parser.AddParsedSubObject(loadMessage)
            searchList = Me.__BuildControlSearchListDiv()
            parser.AddParsedSubObject(searchList)
            footerPanel = Me.__BuildControlUpdatePanelFooter()
            parser.AddParsedSubObject(footerPanel)
            periodRange = Me.__BuildControlhdnPeriodRange()
            parser.AddParsedSubObject(periodRange)
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderContent2))
        End Sub

        Private Sub __RenderContent2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            Me.WriteUTF8ResourceString(__w, 1231, 107, True)
            __w.Write(DateTime.Today.ToString("dd/MM/yyyy"))
            Me.WriteUTF8ResourceString(__w, 1382, 2087, True)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write(vbCrLf & "            " & vbCrLf & "            <div id=""DivContentClaims"">" & vbCrLf & "            </div>" & vbCrLf & "            <div class=""Clear"">" & vbCrLf & "            </div>" & vbCrLf & "            " & vbCrLf & "            ")
            parameterContainer.Controls(1).RenderControl(__w)
            __w.Write(vbCrLf & "           <div id=""divLoadStatus"" class=""divLoadStatus"" style=""display: none;"">" & vbCrLf & "        Refreshing....</div>" & vbCrLf & "            ")
            parameterContainer.Controls(2).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 9238, 106, True)
            parameterContainer.Controls(3).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 9538, 23, True)
            parameterContainer.Controls(4).RenderControl(__w)
            __w.Write(vbCrLf & "    </div>" & vbCrLf)
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As insurance_insreimbursment_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/Insurance/InsHome.master"
            Me.InitializeCulture()
            Me.AddContentTemplate("Masterhead", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Me.AddContentTemplate("DoctorContentPlaceHolder", New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControlContent2)))
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -367706277
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
