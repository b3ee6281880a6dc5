Namespace ASP

    Public Class ip_patientwisebedstatus_aspx
        Inherits Global.IP_Patient_Wise_Bed_Status
        Implements System.Web.SessionState.IRequiresSessionState

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/IP/PatientWiseBedStatus.aspx"
            If (ip_patientwisebedstatus_aspx.__initialized = False) Then
                ip_patientwisebedstatus_aspx.__stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/IP/PatientWiseBedStatus.aspx"
                dependencies(1) = "~/IP/PatientWiseBedStatus.aspx.vb"
                ip_patientwisebedstatus_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ip_patientwisebedstatus_aspx.__initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlMeta
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlMeta
            __ctrl = New System.Web.UI.HtmlControls.HtmlMeta()
            __ctrl.Content = "width=device-width, initial-scale=1.0, maximum-scale=1.0, user-scalable=0"
            __ctrl.Name = "viewport"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTitle
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTitle
            __ctrl = New System.Web.UI.HtmlControls.HtmlTitle()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Patient Wise Bed Status"))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink
            __ctrl = New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "../css/EMRStyle.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink
            __ctrl = New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "../css/EMRPatientRecord.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink
            __ctrl = New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control8() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink
            __ctrl = New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "../CSS/jquery-DT-pagination.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlHead
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlHead
            __ctrl = New System.Web.UI.HtmlControls.HtmlHead("head")
            Dim viewportMeta As System.Web.UI.HtmlControls.HtmlMeta = Me.__BuildControl__control3()
            Dim pageTitle As System.Web.UI.HtmlControls.HtmlTitle
            Dim styleLink As System.Web.UI.HtmlControls.HtmlLink
            Dim recordLink As System.Web.UI.HtmlControls.HtmlLink
            Dim jqueryUiLink As System.Web.UI.HtmlControls.HtmlLink
            Dim paginationLink As System.Web.UI.HtmlControls.HtmlLink
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(viewportMeta)
            pageTitle = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(pageTitle)
            styleLink = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(styleLink)
            recordLink = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(recordLink)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 349, True))
            jqueryUiLink = Me.__BuildControl__control7()
            __parser.AddParsedSubObject(jqueryUiLink)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(349, 288, True))
            paginationLink = Me.__BuildControl__control8()
            __parser.AddParsedSubObject(paginationLink)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(637, 2302, True))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlScriptManager1() As System.Web.UI.ScriptManager
            Dim __ctrl As System.Web.UI.ScriptManager
            __ctrl = New System.Web.UI.ScriptManager()
            Me.ScriptManager1 = __ctrl
            __ctrl.ID = "ScriptManager1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhdnipno() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnipno = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "hdnipno"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtpatno() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox
            __ctrl = New System.Web.UI.WebControls.TextBox()
            Me.txtpatno = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtpatno"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(95.0R, System.Web.UI.WebControls.UnitType.Percentage)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtsurname() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox
            __ctrl = New System.Web.UI.WebControls.TextBox()
            Me.txtsurname = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtsurname"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.ReadOnly = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtpatname() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox
            __ctrl = New System.Web.UI.WebControls.TextBox()
            Me.txtpatname = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtpatname"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(80.0R, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.ReadOnly = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtdocname() As System.Web.UI.WebControls.TextBox
            Dim __ctrl As System.Web.UI.WebControls.TextBox
            __ctrl = New System.Web.UI.WebControls.TextBox()
            Me.txtdocname = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "txtdocname"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(95.0R, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.ReadOnly = True
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlBtnSearch() As System.Web.UI.WebControls.Button
            Dim __ctrl As System.Web.UI.WebControls.Button
            __ctrl = New System.Web.UI.WebControls.Button()
            Me.BtnSearch = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BtnSearch"
            __ctrl.CssClass = "NewButton"
            __ctrl.AccessKey = "R"
            __ctrl.Text = " Search [Alt+R]"
            __ctrl.ToolTip = "Search Details"
            __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(30.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnClear() As System.Web.UI.HtmlControls.HtmlButton
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlButton
            __ctrl = New System.Web.UI.HtmlControls.HtmlButton()
            Me.btnClear = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "btnClear"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("accesskey", "C")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Clear")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100px;height:30px; ")
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        Clear [Alt+C]"))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control10(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2939, 1413, True))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control12() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl
            __ctrl = New System.Web.UI.DataBoundLiteralControl(9, 8)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "        <tr>" & vbCrLf & "       <td>" & vbCrLf & "       ")
            __ctrl.SetStaticString(1, vbCrLf & "        </td>" & vbCrLf & "       <td >" & vbCrLf & "       ")
            __ctrl.SetStaticString(2, vbCrLf & "         </td>" & vbCrLf & "       <td >" & vbCrLf & "       ")
            __ctrl.SetStaticString(3, vbCrLf & "         </td>" & vbCrLf & "         <td >" & vbCrLf & "      " & vbCrLf & "             ")
            __ctrl.SetStaticString(4, " " & vbCrLf & "       " & vbCrLf & "         </td>" & vbCrLf & "         <td >" & vbCrLf & "   " & vbCrLf & "               ")
            __ctrl.SetStaticString(5, " " & vbCrLf & "  " & vbCrLf & "         </td>" & vbCrLf & "         <td >" & vbCrLf & "       ")
            __ctrl.SetStaticString(6, vbCrLf & "         </td>" & vbCrLf & "         <td >" & vbCrLf & "       ")
            __ctrl.SetStaticString(7, vbCrLf & "         </td>" & vbCrLf & "         <td >" & vbCrLf & "       ")
            __ctrl.SetStaticString(8, vbCrLf & "         </td>" & vbCrLf & vbCrLf & "        </tr>" & vbCrLf & "        ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control12
            Return __ctrl
        End Function

        Public Sub __DataBind__control12(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("BDC_NO"), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("NSC_ALIAS"), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(2, System.Convert.ToString(Container.DataItem("RMC_OCCUPBY"), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(3, System.Convert.ToString(If(IsDBNull(Container.DataItem("RMD_OCCUPDATE")), "", New GenFunction().GetDateString(CDate(Container.DataItem("RMD_OCCUPDATE")), "dd/MM/yyyy hh:mm tt")), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(4, System.Convert.ToString(If(IsDBNull(Container.DataItem("RMD_releseDATE")), "", New GenFunction().GetDateString(CDate(Container.DataItem("RMD_releseDATE")), "dd/MM/yyyy hh:mm tt")), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(5, System.Convert.ToString(Container.DataItem("dt"), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(6, System.Convert.ToString(Container.DataItem("usc_name"), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(7, System.Convert.ToString(Container.DataItem("RTC_DESC"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control11(ByVal __ctrl As System.Web.UI.Control)
            Dim rowLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control12()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(rowLiteral)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control13(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </tbody>" & vbCrLf & "                                </table>" & vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlrptbed() As System.Web.UI.WebControls.Repeater
            Dim __ctrl As System.Web.UI.WebControls.Repeater
            __ctrl = New System.Web.UI.WebControls.Repeater()
            Me.rptbed = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control10))
            __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control11))
            __ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control13))
            __ctrl.ID = "rptbed"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control9(ByVal __ctrl As System.Web.UI.Control)
            Dim hiddenIpNo As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim patientNoBox As System.Web.UI.WebControls.TextBox
            Dim surnameBox As System.Web.UI.WebControls.TextBox
            Dim patientNameBox As System.Web.UI.WebControls.TextBox
            Dim doctorNameBox As System.Web.UI.WebControls.TextBox
            Dim searchButton As System.Web.UI.WebControls.Button
            Dim clearButton As System.Web.UI.HtmlControls.HtmlButton
            Dim bedRepeater As System.Web.UI.WebControls.Repeater
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4352, 428, True))
            hiddenIpNo = Me.__BuildControlhdnipno()
            __parser.AddParsedSubObject(hiddenIpNo)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            " & vbCrLf & "                        </td >" & vbCrLf & "                        <td >" & vbCrLf & "                         "))
            patientNoBox = Me.__BuildControltxtpatno()
            __parser.AddParsedSubObject(patientNoBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                       " & vbCrLf & "                        <td > " & vbCrLf & "                        <b>Patient Name</b>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td >" & vbCrLf & "                            "))
            surnameBox = Me.__BuildControltxtsurname()
            __parser.AddParsedSubObject(surnameBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                              "))
            patientNameBox = Me.__BuildControltxtpatname()
            __parser.AddParsedSubObject(patientNameBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        " & vbCrLf & "                              <td >" & vbCrLf & "                       Doctor Name" & vbCrLf & "                        </td>" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
            doctorNameBox = Me.__BuildControltxtdocname()
            __parser.AddParsedSubObject(doctorNameBox)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                                <td style=""text-align:right"">" & vbCrLf & "                                            " & vbCrLf & "                                                     "))
            searchButton = Me.__BuildControlBtnSearch()
            __parser.AddParsedSubObject(searchButton)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                  " & vbCrLf & "                                                </td>" & vbCrLf & "                            <td>" & vbCrLf & "                             "))
            clearButton = Me.__BuildControlbtnClear()
            __parser.AddParsedSubObject(clearButton)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4780, 266, True))
            bedRepeater = Me.__BuildControlrptbed()
            __parser.AddParsedSubObject(bedRepeater)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "       " & vbCrLf & "    </div>" & vbCrLf & "   </div>" & vbCrLf & "     "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlUpdatePanel1() As System.Web.UI.UpdatePanel
            Dim __ctrl As System.Web.UI.UpdatePanel
            __ctrl = New System.Web.UI.UpdatePanel()
            Me.UpdatePanel1 = __ctrl
            __ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control9))
            __ctrl.ID = "UpdatePanel1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlForm
            __ctrl = New System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim scriptManager As System.Web.UI.ScriptManager
            Dim updatePanel As System.Web.UI.UpdatePanel
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "     "))
            scriptManager = Me.__BuildControlScriptManager1()
            __parser.AddParsedSubObject(scriptManager)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5046, 409, True))
            updatePanel = Me.__BuildControlUpdatePanel1()
            __parser.AddParsedSubObject(updatePanel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As ip_patientwisebedstatus_aspx)
            Me.InitializeCulture()
            Dim pageHead As System.Web.UI.HtmlControls.HtmlHead
            Dim pageForm As System.Web.UI.HtmlControls.HtmlForm
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            pageHead = Me.__BuildControl__control2()
            __parser.AddParsedSubObject(pageHead)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            pageForm = Me.__BuildControlform1()
            __parser.AddParsedSubObject(pageForm)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(ip_patientwisebedstatus_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(ip_patientwisebedstatus_aspx.__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return 345435625
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
