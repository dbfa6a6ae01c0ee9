Namespace ASP
    Public Class op_mlcsearch_aspx
        Inherits Global.MLCSearch

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/OP/MLCSearch.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/OP/MLCSearch.aspx"
                dependencies(1) = "~/OP/MLCSearch.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlScriptManger1() As System.Web.UI.ScriptManager
            Dim ctrl As System.Web.UI.ScriptManager = New System.Web.UI.ScriptManager()
            ScriptManger1 = ctrl
            ctrl.ID = "ScriptManger1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.Control)
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <div class=""divLoadStatus"" style=""top: -30px;"">" & vbCrLf & "                    Processing.. Please Wait..." & vbCrLf & "                </div>" & vbCrLf & "            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlUpdateProgess1() As System.Web.UI.UpdateProgress
            Dim ctrl As System.Web.UI.UpdateProgress = New System.Web.UI.UpdateProgress()
            UpdateProgess1 = ctrl
            ctrl.ProgressTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control2))
            ctrl.ID = "UpdateProgess1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhidHeight() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            hidHeight = ctrl
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidHeight"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivPatientTitle() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            divPatientTitle = ctrl
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "TitleDisplay")
            ctrl.ID = "divPatientTitle"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("MLC Search" & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtPatientID() As System.Web.UI.HtmlControls.HtmlInputText
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            txtPatientID = ctrl
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "input_single ")
            ctrl.Name = "txtPatientID"
            ctrl.ID = "txtPatientID"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autofocusvalue", "")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "Patient ID")
            ctrl.MaxLength = 10
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtPatientName() As System.Web.UI.HtmlControls.HtmlInputText
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            txtPatientName = ctrl
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "input_single")
            ctrl.Name = "txtPatientName"
            ctrl.ID = "txtPatientName"
            ctrl.Value = ""
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "3 characters are needed")
            ctrl.MaxLength = 100
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtArrdate() As System.Web.UI.HtmlControls.HtmlInputText
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            txtArrdate = ctrl
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "input_single")
            ctrl.Name = "txtArrdate"
            ctrl.ID = "txtArrdate"
            ctrl.Value = ""
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "Arrival Date")
            ctrl.MaxLength = 10
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhdnpage() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            hdnpage = ctrl
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnpage"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnPatientSearch() As System.Web.UI.WebControls.Button
            Dim ctrl As System.Web.UI.WebControls.Button = New System.Web.UI.WebControls.Button()
            btnPatientSearch = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnPatientSearch"
            ctrl.CssClass = "NewButton"
            ctrl.AccessKey = "R"
            ctrl.Text = "Search[Alt+R]"
            ctrl.ToolTip = "Search Lead"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 30px; min-width: 100px;")
            ctrl.UseSubmitBehavior = True
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnClear() As System.Web.UI.HtmlControls.HtmlButton
            Dim ctrl As System.Web.UI.HtmlControls.HtmlButton = New System.Web.UI.HtmlControls.HtmlButton()
            btnClear = ctrl
            ctrl.ID = "btnClear"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("tooltip", "Clear")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("accesskey", "C")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 30px; min-width: 100px; margin-left: 1%;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    Clear [Alt+C]"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlPatientSearch() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            PatientSearch = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "PatientSearch"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "InnTable")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;box-sizing: border-box;height: 60px;")
            Dim patientIdInput, patientNameInput, arrivalDateInput As System.Web.UI.HtmlControls.HtmlInputText
            Dim pageHidden As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim searchButton As System.Web.UI.WebControls.Button
            Dim clearButton As System.Web.UI.HtmlControls.HtmlButton
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 452, True))
            patientIdInput = __BuildControltxtPatientID()
            parser.AddParsedSubObject(patientIdInput)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(452, 294, True))
            patientNameInput = __BuildControltxtPatientName()
            parser.AddParsedSubObject(patientNameInput)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(746, 277, True))
            arrivalDateInput = __BuildControltxtArrdate()
            parser.AddParsedSubObject(arrivalDateInput)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                            <div class=""input_div"" style=""margin-top: 14px; width: 24%"">" & vbCrLf & "                                <p>" & vbCrLf & "                                </p>" & vbCrLf & "                                "))
            pageHidden = __BuildControlhdnpage()
            parser.AddParsedSubObject(pageHidden)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            searchButton = __BuildControlbtnPatientSearch()
            parser.AddParsedSubObject(searchButton)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            clearButton = __BuildControlbtnClear()
            parser.AddParsedSubObject(clearButton)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1023, 633, True))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control4(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(22.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control5(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.Height = New System.Web.UI.WebControls.Unit(22.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control6(ByVal __ctrl As System.Web.UI.WebControls.PagerSettings)
            __ctrl.Mode = System.Web.UI.WebControls.PagerButtons.NumericFirstLast
            __ctrl.FirstPageText = "First"
            __ctrl.NextPageText = "Next"
            __ctrl.PreviousPageText = "Prev."
            __ctrl.LastPageText = "Last"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control7(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.CssClass = "pgr"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control11() As System.Web.UI.DataBoundLiteralControl
            Dim ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                        ")
            ctrl.SetStaticString(1, vbCrLf & "                                    ")
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control11
            Return ctrl
        End Function

        Public Sub __DataBind__control11(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim container As System.Web.UI.IDataItemContainer = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
            ' Mono counts DataItemIndex from the page's first row, so the rows of the pages before are added.
            target.SetDataBoundString(0, System.Convert.ToString(grdPatients.PageIndex * grdPatients.PageSize + container.DataItemIndex + 1, System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control10(ByVal __ctrl As System.Web.UI.Control)
            Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control11()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control9() As System.Web.UI.WebControls.TemplateField
            Dim field As System.Web.UI.WebControls.TemplateField = New System.Web.UI.WebControls.TemplateField()
            field.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control10), Nothing)
            field.HeaderText = "Sl#"
            field.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control12() As System.Web.UI.WebControls.BoundField
            Dim field As System.Web.UI.WebControls.BoundField = New System.Web.UI.WebControls.BoundField()
            field.DataField = "MLD_ARRIVAL"
            field.HeaderText = "Arrival Date"
            field.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            field.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control13() As System.Web.UI.WebControls.BoundField
            Dim field As System.Web.UI.WebControls.BoundField = New System.Web.UI.WebControls.BoundField()
            field.DataField = "ML_SLNO"
            field.HeaderText = "MLC#"
            field.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            field.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control14() As System.Web.UI.WebControls.BoundField
            Dim field As System.Web.UI.WebControls.BoundField = New System.Web.UI.WebControls.BoundField()
            field.DataField = "PT_NO"
            field.HeaderText = "Patient ID"
            field.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            field.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control17() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnmlslno"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control17
            Return ctrl
        End Function

        Public Sub __DataBinding__control17(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            Dim container As System.Web.UI.IDataItemContainer = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
            target.Value = System.Convert.ToString(Me.Eval("ML_SLNO"), System.Globalization.CultureInfo.CurrentCulture)
            CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("data-mlslno", System.Convert.ToString(container.DataItem("ML_SLNO"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control18() As System.Web.UI.DataBoundLiteralControl
            Dim ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                       <input id=""ML_SLNO"" type=""hidden"" data-mlslno='")
            ctrl.SetStaticString(1, "' class=""noclass"" />" & vbCrLf & "                                        ")
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control18
            Return ctrl
        End Function

        Public Sub __DataBind__control18(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim container As System.Web.UI.IDataItemContainer = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
            target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("ML_SLNO"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control19() As System.Web.UI.WebControls.Label
            Dim ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "PTC_PTNAME"
            ctrl.CssClass = "spnPatientName"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control19
            Return ctrl
        End Function

        Public Sub __DataBinding__control19(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
            Dim container As System.Web.UI.IDataItemContainer = CType(target.BindingContainer, System.Web.UI.IDataItemContainer)
            CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString((Me.Eval("SAC_ALIAS").ToString().Replace(".", "") & ". ") & Me.Eval("PTC_PTNAME"), System.Globalization.CultureInfo.CurrentCulture))
            target.Text = System.Web.HttpUtility.HtmlEncode(System.Convert.ToString((Me.Eval("SAC_ALIAS").ToString().Replace(".", "") & ". ") & Me.Eval("PTC_PTNAME"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control16(ByVal __ctrl As System.Web.UI.Control)
            Dim hiddenInput As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim literal As System.Web.UI.DataBoundLiteralControl
            Dim nameLabel As System.Web.UI.WebControls.Label
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
            hiddenInput = __BuildControl__control17()
            parser.AddParsedSubObject(hiddenInput)
            literal = __BuildControl__control18()
            parser.AddParsedSubObject(literal)
            nameLabel = __BuildControl__control19()
            parser.AddParsedSubObject(nameLabel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control20(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control21(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.CssClass = "PInfoTd"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control15() As System.Web.UI.WebControls.TemplateField
            Dim field As System.Web.UI.WebControls.TemplateField = New System.Web.UI.WebControls.TemplateField()
            field.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control16), Nothing)
            field.HeaderText = "Patient Name"
            __BuildControl__control20(field.HeaderStyle)
            __BuildControl__control21(field.ItemStyle)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control22() As System.Web.UI.WebControls.BoundField
            Dim field As System.Web.UI.WebControls.BoundField = New System.Web.UI.WebControls.BoundField()
            field.DataField = "MLC_DESC"
            field.HeaderText = "MLC Type"
            field.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            field.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control23() As System.Web.UI.WebControls.BoundField
            Dim field As System.Web.UI.WebControls.BoundField = New System.Web.UI.WebControls.BoundField()
            field.DataField = "DOC_NAME"
            field.HeaderText = "Doctor Name"
            field.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            field.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control24() As System.Web.UI.WebControls.BoundField
            Dim field As System.Web.UI.WebControls.BoundField = New System.Web.UI.WebControls.BoundField()
            field.DataField = "MLC_PLACE"
            field.HeaderText = "IncidentPlace"
            field.ItemStyle.CssClass = "Title"
            field.HeaderStyle.CssClass = "Title"
            field.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            field.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control25() As System.Web.UI.WebControls.BoundField
            Dim field As System.Web.UI.WebControls.BoundField = New System.Web.UI.WebControls.BoundField()
            field.DataField = "MLC_BROUGHT"
            field.HeaderText = "Brought Person"
            field.ItemStyle.CssClass = "Description"
            field.HeaderStyle.CssClass = "Description"
            field.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            field.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Right
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control26() As System.Web.UI.WebControls.BoundField
            Dim field As System.Web.UI.WebControls.BoundField = New System.Web.UI.WebControls.BoundField()
            field.DataField = "USERNAME"
            field.HeaderText = "User"
            field.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            field.ItemStyle.CssClass = "UserName"
            field.HeaderStyle.CssClass = "UserName"
            field.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control8(ByVal __ctrl As System.Web.UI.WebControls.DataControlFieldCollection)
            Dim serialField As System.Web.UI.WebControls.TemplateField = __BuildControl__control9()
            __ctrl.Add(serialField)
            Dim arrivalField As System.Web.UI.WebControls.BoundField = __BuildControl__control12()
            __ctrl.Add(arrivalField)
            Dim caseNumberField As System.Web.UI.WebControls.BoundField = __BuildControl__control13()
            __ctrl.Add(caseNumberField)
            Dim patientIdField As System.Web.UI.WebControls.BoundField = __BuildControl__control14()
            __ctrl.Add(patientIdField)
            Dim patientNameField As System.Web.UI.WebControls.TemplateField = __BuildControl__control15()
            __ctrl.Add(patientNameField)
            Dim caseTypeField As System.Web.UI.WebControls.BoundField = __BuildControl__control22()
            __ctrl.Add(caseTypeField)
            Dim doctorField As System.Web.UI.WebControls.BoundField = __BuildControl__control23()
            __ctrl.Add(doctorField)
            Dim placeField As System.Web.UI.WebControls.BoundField = __BuildControl__control24()
            __ctrl.Add(placeField)
            Dim broughtField As System.Web.UI.WebControls.BoundField = __BuildControl__control25()
            __ctrl.Add(broughtField)
            Dim userField As System.Web.UI.WebControls.BoundField = __BuildControl__control26()
            __ctrl.Add(userField)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlgrdPatients() As System.Web.UI.WebControls.GridView
            Dim ctrl As System.Web.UI.WebControls.GridView = New System.Web.UI.WebControls.GridView()
            grdPatients = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "grdPatients"
            ctrl.CssClass = "CommonTable dataTable grdPatient"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 0px;")
            ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            ctrl.CellSpacing = 0
            ctrl.CellPadding = 0
            ctrl.AllowPaging = True
            ctrl.AutoGenerateColumns = False
            ctrl.PageSize = 10
            ctrl.GridLines = System.Web.UI.WebControls.GridLines.None
            ctrl.ShowHeaderWhenEmpty = True
            ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            __BuildControl__control4(ctrl.RowStyle)
            __BuildControl__control5(ctrl.AlternatingRowStyle)
            __BuildControl__control6(ctrl.PagerSettings)
            __BuildControl__control7(ctrl.PagerStyle)
            __BuildControl__control8(ctrl.Columns)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlSearchListDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            SearchListDiv = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "SearchListDiv"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 22px; height: calc(100vh - 125px); overflow: auto; box-sizing: border-box; width: 100%; padding: 0px;")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "LGBorder")
            Dim grid As System.Web.UI.WebControls.GridView
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        "))
            grid = __BuildControlgrdPatients()
            parser.AddParsedSubObject(grid)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control3(ByVal __ctrl As System.Web.UI.Control)
            Dim searchDiv, listDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    "))
            searchDiv = __BuildControlPatientSearch()
            parser.AddParsedSubObject(searchDiv)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <!--End of Search Div-->" & vbCrLf & "                    "))
            listDiv = __BuildControlSearchListDiv()
            parser.AddParsedSubObject(listDiv)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <div style=""display: none;"">" & vbCrLf & "                        <div id=""divTransHistory"">" & vbCrLf & "                        </div>" & vbCrLf & "                    </div>" & vbCrLf & "                "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control28() As System.Web.UI.AsyncPostBackTrigger
            Dim trigger As System.Web.UI.AsyncPostBackTrigger = New System.Web.UI.AsyncPostBackTrigger()
            trigger.ControlID = "btnPatientSearch"
            trigger.EventName = "Click"
            Return trigger
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control29() As System.Web.UI.AsyncPostBackTrigger
            Dim trigger As System.Web.UI.AsyncPostBackTrigger = New System.Web.UI.AsyncPostBackTrigger()
            trigger.ControlID = "btnClear"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control27(ByVal __ctrl As System.Web.UI.UpdatePanelTriggerCollection)
            Dim searchTrigger As System.Web.UI.AsyncPostBackTrigger = __BuildControl__control28()
            __ctrl.Add(searchTrigger)
            Dim clearTrigger As System.Web.UI.AsyncPostBackTrigger = __BuildControl__control29()
            __ctrl.Add(clearTrigger)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlUpdatePanel1() As System.Web.UI.UpdatePanel
            Dim ctrl As System.Web.UI.UpdatePanel = New System.Web.UI.UpdatePanel()
            UpdatePanel1 = ctrl
            ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control3))
            ctrl.ID = "UpdatePanel1"
            ctrl.UpdateMode = System.Web.UI.UpdatePanelUpdateMode.Conditional
            __BuildControl__control27(ctrl.Triggers)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlfrmPatientSearch() As System.Web.UI.HtmlControls.HtmlForm
            Dim ctrl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
            frmPatientSearch = ctrl
            ctrl.ID = "frmPatientSearch"
            Dim scriptManager As System.Web.UI.ScriptManager
            Dim progress As System.Web.UI.UpdateProgress
            Dim heightHidden As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim titleDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim panel As System.Web.UI.UpdatePanel
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            scriptManager = __BuildControlScriptManger1()
            parser.AddParsedSubObject(scriptManager)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            progress = __BuildControlUpdateProgess1()
            parser.AddParsedSubObject(progress)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""SummaryDiv"" style=""width: 100%; margin-top: 0px; height: 530px; padding: 3px; overflow: hidden; box-sizing: border-box;"">" & vbCrLf & "            "))
            heightHidden = __BuildControlhidHeight()
            parser.AddParsedSubObject(heightHidden)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                " & vbCrLf & "                " & vbCrLf & "            " & vbCrLf & vbCrLf & "               " & vbCrLf & "             "))
            titleDiv = __BuildControldivPatientTitle()
            parser.AddParsedSubObject(titleDiv)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1656, 583, True))
            panel = __BuildControlUpdatePanel1()
            parser.AddParsedSubObject(panel)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        </div>" & vbCrLf & vbCrLf & "    "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As op_mlcsearch_aspx)
            InitializeCulture()
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2239, 11498, True))
            form = __BuildControlfrmPatientSearch()
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return -404426895
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
