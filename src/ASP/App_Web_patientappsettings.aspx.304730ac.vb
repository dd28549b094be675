Option Strict On
Option Explicit On


Namespace ASP
    ''' <summary>
    ''' Page class for ~/PP/PatientAppSettings.aspx. It builds the whole control tree of the
    ''' settings form and assigns each control to the matching field inherited from
    ''' PP_PatientAppSettings. That assignment is what lets the code-behind reach the control by
    ''' name.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()> _
    Public Class pp_patientappsettings_aspx
        Inherits Global.PP_PatientAppSettings
        
        ''' <summary>
        ''' Shared by every instance of the page. It becomes true after the first construction reads
        ''' the string resource and the dependency list, so later requests reuse both.
        ''' </summary>
        Private Shared __initialized As Boolean
        
        ''' <summary>
        ''' Holds the page's static markup. The resource-based literal controls below read their
        ''' text from it by offset and length.
        ''' </summary>
        Private Shared __stringResource As Object
        
        ''' <summary>
        ''' The markup file and the code-behind file this page depends on. A change to either one
        ''' invalidates the page.
        ''' </summary>
        Private Shared __fileDependencies As Object
        
        ''' <summary>
        ''' A new page object is built for every request, so this constructor runs on each request.
        ''' It sets the virtual path, loads the shared resource on the first construction and sets
        ''' the timeout. None of the controls assigned by the builders exist yet, because the tree
        ''' is only built later, in FrameworkInitialize.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The base constructor runs before any line below. PP_PatientAppSettings therefore
            ' sees neither the virtual path nor the shared resource while it constructs.
            MyBase.New
            ' This must stay the page's real location. App-relative paths such as the dependency
            ' list and "~/ckeditor" are resolved from it.
            Me.AppRelativeVirtualPath = "~/PP/PatientAppSettings.aspx"
            ' Only the first instance reads the shared resource and dependencies. Every later
            ' instance skips this block and uses the shared copies.
            If (Global.ASP.pp_patientappsettings_aspx.__initialized = false) Then
                ' ReadStringResource returns the static markup kept with this page type as an
                ' opaque object. It is stored as Object and is only handed to
                ' SetStringResourcePointer, never read here. The flag is checked and set without a
                ' lock, so two first constructions running at the same moment can both enter this
                ' block, and the later write is the one kept.
                Global.ASP.pp_patientappsettings_aspx.__stringResource = Me.ReadStringResource
                ' Both the .aspx and the .vb are listed, so editing either the markup or the
                ' code-behind rebuilds the page.
                Global.ASP.pp_patientappsettings_aspx.__fileDependencies = Me.GetWrappedFileDependencies(New String() {"~/PP/PatientAppSettings.aspx", "~/PP/PatientAppSettings.aspx.vb"})
                ' The flag is set only after both reads succeed. If either read throws, the flag
                ' stays false and the next construction tries again.
                Global.ASP.pp_patientappsettings_aspx.__initialized = true
            End If
            ' Server.ScriptTimeout counts seconds, so 30000000 seconds is about 347 days (30000000
            ' / 86400 ≈ 347.2). The line sits outside the one-time block, so every construction
            ' sets it, and it applies to the current request. The framework enforces this limit
            ' only when the application is not running in debug compilation mode.
            Server.ScriptTimeout = 30000000
        End Sub
        
        ''' <summary>
        ''' Returning False means handlers such as Page_Load are not bound by method name. The
        ''' code-behind must attach its handlers with Handles clauses, or they never run.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property
        
        ''' <summary>
        ''' Builds the page's ScriptManager. An UpdatePanel looks for the ScriptManager while it
        ''' initializes and throws if none comes before it. This control must therefore stay ahead
        ''' of updPatientAppList in the tree, and the page can hold only one ScriptManager.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlScriptmanager1() As Global.System.Web.UI.ScriptManager
            Dim __ctrl As Global.System.Web.UI.ScriptManager
            __ctrl = New Global.System.Web.UI.ScriptManager
            ' Most builders below set TemplateControl, but this one does not. The manager
            ' therefore reports the template owner of the control it is added under, which here is
            ' this page, reached through the form.
            Me.Scriptmanager1 = __ctrl
            __ctrl.ID = "Scriptmanager1"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the first of the page's two red message divs. It is created inside the panel's
        ''' template. A message that server code puts in it during an asynchronous postback reaches
        ''' the browser only because the panel re-renders its whole content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlDivMainMsg() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.DivMainMsg = __ctrl
            ' Setting TemplateControl ties the div to this page. Relative URLs that the control
            ' resolves are then based on the page's folder under ~/PP/.
            __ctrl.TemplateControl = Me
            __ctrl.ID = "DivMainMsg"
            ' The style value contains a line break and indentation. Browsers treat these as
            ' whitespace inside CSS, so font-weight still applies.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: red; margin-top: 7px; display: none; margin: 10px;"&ChrW(13)&ChrW(10)&"                    font-weight: bold;")
            ' The class value divMessage is the same text as the ID of the second message div
            ' built later. A CSS rule for .divMessage styles both divs, while #divMessage matches
            ' only the later one, so the two selectors are not interchangeable.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "divMessage")
            ' Casting to IParserAccessor lets the builder append children the same way parsed
            ' markup would, and each AddParsedSubObject call appends to Controls. Setting
            ' InnerHtml or InnerText later clears these children and puts the new text in their
            ' place.
            Dim __parser As Global.System.Web.UI.IParserAccessor
            __parser = __ctrl
            ' The only child is whitespace. Any message text has to be put in at run time.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                "))
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbEnableAppointments. Value Y is what the browser posts and what
        ''' SelectedValue returns, while Text Yes is only the visible label. Code that compares
        ''' against Value keeps working if the label wording is changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control4() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item is the only item marked Selected, so with no other input the switch renders
        ''' with No chosen. A DropDownList that reaches rendering with more than one item marked
        ''' Selected throws. Code that picks Yes should therefore set SelectedValue or
        ''' SelectedIndex, which clear the other flags first, rather than set Selected on the Yes
        ''' item alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control5() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Fills the list in a fixed order, so index 0 holds Y and index 1 holds N. With the
        ''' default above, SelectedIndex starts at 1 and SelectedValue at N. Setting SelectedValue
        ''' to Y moves SelectedIndex to 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control3(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control4
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control5
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the first Yes/No switch. Each switch below follows the same steps in the same
        ''' order: create it, assign the inherited field, set TemplateControl, apply the skin, set
        ''' CssClass and width, set the ID, then add Yes and No through its own pair of item
        ''' builders. Because each switch has its own builders, no ListItem object is shared between
        ''' two switches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbEnableAppointments() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            ' Code-behind reads and writes this setting only through the inherited
            ' cmbEnableAppointments field. This assignment is what makes that field point at the
            ' control in the tree.
            Me.cmbEnableAppointments = __ctrl
            __ctrl.TemplateControl = Me
            ' The stylesheet skin is applied before the properties below, so the CssClass and
            ' style set here override any skin defaults.
            __ctrl.ApplyStyleSheetSkin(Me)
            ' The builder only writes the class name. The switch's look comes from whatever CSS
            ' rule targets input_option, so renaming the class on one side only drops those rules
            ' for this switch.
            __ctrl.CssClass = "input_option"
            ' In the browser cascade an inline style outranks class rules. This 60px width
            ' therefore wins over any width from input_option, unless that rule is marked
            ' !important.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            ' This ID is also the posted form key and, with no naming container above it on this
            ' page, the client id. Renaming it changes both.
            __ctrl.ID = "cmbEnableAppointments"
            ' Items are added after the ID is set. Every switch uses the same two values, "Y" and
            ' "N".
            Me.__BuildControl__control3(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbEmailAppointment. Each call creates a new ListItem, so this object
        ''' belongs to that one list, and changing it affects no other switch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control7() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The preselected No item for cmbEmailAppointment. Lookups match Value, not Text, so once
        ''' the list holds items, setting SelectedValue to "Yes" throws ArgumentOutOfRangeException,
        ''' while setting it to "Y" selects index 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control8() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Puts Yes at index 0 and No at index 1 in cmbEmailAppointment. This is the same order as
        ''' the first switch, so code that works by index gives the same answer for both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control6(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control7
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control8
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Email Appointment switch. AutoPostBack is not set, so changing the choice
        ''' posts nothing by itself. The new choice reaches the server with the next postback of the
        ''' form, such as the one btnUpdate starts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbEmailAppointment() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbEmailAppointment = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbEmailAppointment"
            Me.__BuildControl__control6(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbConsultHistory. It has value Y and is not preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control10() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The preselected No item for cmbConsultHistory. On a postback, the value the browser
        ''' posted replaces this default. The Selected flag set here therefore decides only what a
        ''' first render shows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control11() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds Yes and then No to cmbConsultHistory, giving indexes 0 and 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control9(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control10
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control11
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Consultation History switch. Event validation is on unless it is turned off.
        ''' With it on, a post whose value for this field is neither Y nor N, for example an option
        ''' added by client script, throws when the page reads it. A new option therefore has to be
        ''' added here, on the server side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbConsultHistory() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbConsultHistory = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbConsultHistory"
            Me.__BuildControl__control9(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbTeleConsultation, which sits at index 0 once added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control13() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbTeleConsultation. It is preselected and sits at index 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control14() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Fills cmbTeleConsultation with Yes and then No. SelectedItem.Text then reads "Yes" or
        ''' "No", while SelectedValue reads "Y" or "N".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control12(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control13
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control14
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Tele Consultation switch. SelectedValue returns "N" on a first render and the
        ''' posted value after a postback. Code-behind that shows a stored setting must set the
        ''' choice before the page renders.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbTeleConsultation() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbTeleConsultation = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbTeleConsultation"
            Me.__BuildControl__control12(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbPrescription. Its Selected flag stays at the default of false.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control16() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbPrescription, the only preselected item of its pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control17() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds Yes and then No to cmbPrescription. Calling Items.Clear afterwards would also drop
        ''' the No default, leaving SelectedIndex at -1 until items are added again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control15(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control16
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control17
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Prescription switch. The panel's template calls this builder on every
        ''' request, so the Yes and No items are created afresh each time rather than carried over
        ''' from the previous request.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbPrescription() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbPrescription = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbPrescription"
            Me.__BuildControl__control15(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbAppCancel.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control19() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbAppCancel. It is preselected, so the switch shows No until code or a
        ''' postback chooses Yes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control20() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds the cmbAppCancel items, Yes first and No second.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control18(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control19
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control20
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Appointment Cancellation switch. No SkinID is set, so ApplyStyleSheetSkin
        ''' applies the default DropDownList skin of the page's stylesheet theme. If the page has no
        ''' stylesheet theme, the call changes nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbAppCancel() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbAppCancel = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbAppCancel"
            Me.__BuildControl__control18(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbInvestigation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control22() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbInvestigation, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control23() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds Yes and then No to cmbInvestigation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control21(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control22
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control23
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Investigation Results switch. If code-behind sets Visible = False on it, the
        ''' switch is not rendered and the browser posts no value for it. On that postback the
        ''' server keeps the selection it restored from view state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbInvestigation() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbInvestigation = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbInvestigation"
            Me.__BuildControl__control21(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbArrivalMarking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control25() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbArrivalMarking, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control26() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds the cmbArrivalMarking items in Yes, No order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control24(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control25
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control26
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Arrival Marking switch. The inherited field and the ID share the name
        ''' cmbArrivalMarking, but only the ID reaches the rendered markup. Renaming the field alone
        ''' changes only the code-behind side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbArrivalMarking() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbArrivalMarking = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbArrivalMarking"
            Me.__BuildControl__control24(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbImmunization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control28() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbImmunization, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control29() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds Yes and then No to cmbImmunization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control27(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control28
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control29
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Immunization switch. The template holds it in a local variable named
        ''' DropDownList1, a name with no link to this ID or this field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbImmunization() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbImmunization = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbImmunization"
            Me.__BuildControl__control27(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbMrdmandatory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control31() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbMrdmandatory, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control32() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds the cmbMrdmandatory items, Yes first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control30(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control31
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control32
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the switch labelled MRD Mandatory. It is a separate control from
        ''' cmbSignUpMandatory, whose label also contains MRD Mandatory, so the two settings are
        ''' read and saved separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbMrdmandatory() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbMrdmandatory = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbMrdmandatory"
            Me.__BuildControl__control30(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbTreatmentSummary.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control34() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbTreatmentSummary, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control35() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds Yes and then No to cmbTreatmentSummary.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control33(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control34
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control35
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Treatment Summary switch. AutoPostBack is off, so a SelectedIndexChanged
        ''' handler, if one is attached, runs during the next postback after the change, not at the
        ''' moment the user picks an option.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbTreatmentSummary() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbTreatmentSummary = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbTreatmentSummary"
            Me.__BuildControl__control33(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbDoctorRating.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control37() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbDoctorRating, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control38() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds the cmbDoctorRating items, Yes at index 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control36(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control37
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control38
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Doctor Rating switch. A stored choice written back through SelectedValue must
        ''' be exactly "Y" or "N", because the lookup compares it with each item's Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbDoctorRating() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbDoctorRating = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbDoctorRating"
            Me.__BuildControl__control36(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbPacsEnable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control40() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbPacsEnable, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control41() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds Yes and then No to cmbPacsEnable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control39(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control40
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control41
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the PACS switch. Setting Enabled = False renders it disabled, and the browser
        ''' then leaves it out of the post. On that postback the server keeps the selection restored
        ''' from view state instead of a user choice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbPacsEnable() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbPacsEnable = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbPacsEnable"
            Me.__BuildControl__control39(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbShowbookingId.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control43() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbShowbookingId, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control44() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds the cmbShowbookingId items, Yes first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control42(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control43
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control44
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Booking ID switch. The switch holds strings, so the test for Yes is a
        ''' comparison such as SelectedValue = "Y". Any other stored form of the setting has to be
        ''' converted to and from these two strings in code-behind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbShowbookingId() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbShowbookingId = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbShowbookingId"
            Me.__BuildControl__control42(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbFeedbackForm.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control46() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbFeedbackForm, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control47() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds Yes and then No to cmbFeedbackForm.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control45(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control46
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control47
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Feedback Form Yes/No switch. It is a different control from cmbFeedBack near
        ''' the end of the panel, which has no items of its own. The two names differ only in the
        ''' capital B and the Form suffix, so each reference has to name the right one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbFeedbackForm() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbFeedbackForm = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbFeedbackForm"
            Me.__BuildControl__control45(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbShowtimewithtoken.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control49() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbShowtimewithtoken, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control50() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds the cmbShowtimewithtoken items, Yes first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control48(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control49
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control50
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Time With Token switch. The template calls the builders in render order, so
        ''' this switch is constructed after cmbFeedbackForm and before cmbDocuments, the same order
        ''' in which they appear on the page.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbShowtimewithtoken() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbShowtimewithtoken = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbShowtimewithtoken"
            Me.__BuildControl__control48(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbDocuments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control52() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbDocuments, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control53() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds Yes and then No to cmbDocuments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control51(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control52
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control53
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Documents switch. The template holds it in the local variable DropDownList26
        ''' and adds it between the Time With Token box and the Member OTP box.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbDocuments() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbDocuments = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbDocuments"
            Me.__BuildControl__control51(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbMemberOtpRequire.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control55() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbMemberOtpRequire, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control56() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds the cmbMemberOtpRequire items, Yes first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control54(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control55
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control56
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the Member OTP switch. Its label starts with Require rather than Enable, but its
        ''' values are the same Y and N, with No as the default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbMemberOtpRequire() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbMemberOtpRequire = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbMemberOtpRequire"
            Me.__BuildControl__control54(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbPasswordProtection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control58() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbPasswordProtection, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control59() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds Yes and then No to cmbPasswordProtection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control57(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control58
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control59
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the switch labelled Password Protection For Lab Reports. The txtPasswordHint box
        ''' that follows on the page is a separate text box, and no code here links the two, so
        ''' changing one does not change the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbPasswordProtection() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbPasswordProtection = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbPasswordProtection"
            Me.__BuildControl__control57(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbBillScreen.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control61() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbBillScreen, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control62() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds the cmbBillScreen items, Yes first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control60(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control61
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control62
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the switch that the template labels Bill Payment, even though its ID and field
        ''' are cmbBillScreen. Searching for the label text will not lead to the ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbBillScreen() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbBillScreen = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbBillScreen"
            Me.__BuildControl__control60(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Password Hint text box. An HtmlInputText takes its Value from the post on
        ''' every postback, before Load runs. Code-behind that reloads the field from storage during
        ''' Load on a postback would therefore overwrite what the user typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtPasswordHint() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtPasswordHint = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtPasswordHint"
            ' The maxlength of 100 is enforced only by the browser. The server still receives
            ' whatever is posted, so length checks on save must be done there.
            __ctrl.MaxLength = 100
            ' "pasteable" is not a standard HTML attribute. Browsers ignore it, and it only has an
            ' effect if page script reads it.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The Yes item for cmbSignUpMandatory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control64() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The No item for cmbSignUpMandatory, which is preselected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control65() As Global.System.Web.UI.WebControls.ListItem
            Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
            __ctrl = New Global.System.Web.UI.WebControls.ListItem
            __ctrl.Value = "N"
            __ctrl.Selected = true
            __ctrl.Text = "No"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds Yes and then No to cmbSignUpMandatory.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control63(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
            Dim listItem1 As Global.System.Web.UI.WebControls.ListItem
            listItem1 = Me.__BuildControl__control64
            __ctrl.Add(listItem1)
            Dim listItem2 As Global.System.Web.UI.WebControls.ListItem
            listItem2 = Me.__BuildControl__control65
            __ctrl.Add(listItem2)
        End Sub
        
        ''' <summary>
        ''' Builds the SignUp MRD Mandatory switch. It is the last Yes/No list in the template and
        ''' the only one placed among the text boxes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbSignUpMandatory() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbSignUpMandatory = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 60px;")
            __ctrl.ID = "cmbSignUpMandatory"
            Me.__BuildControl__control63(__ctrl.Items)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Date Limits box. The server receives text, so code-behind has to parse it.
        ''' Pasted text skips the keypress filter, so a value such as 9a can still arrive, and a
        ''' strict integer parse of it fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtDateLimits() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtDateLimits = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 40px;")
            ' An empty class attribute still renders as class="". Either the skin nor the CSS
            ' gives it a style.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "")
            ' The default of 90 is what shows when nothing else sets a value. It fits within the
            ' two-character limit below.
            __ctrl.Value = "90"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            ' numOnly is called on every keypress, and a false return cancels the key. Pasted or
            ' scripted text does not go through this filter.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            ' With two characters the largest value that can be typed is 99. For example, 90 fits
            ' but 120 cannot be entered.
            __ctrl.MaxLength = 2
            __ctrl.ID = "txtDateLimits"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Default Country Code box. Its width is fixed at 40px, the same as Date
        ''' Limits, while the other text boxes take a percentage of their box.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtDefCountryCode() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtDefCountryCode = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 40px;")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "")
            ' "091" keeps its leading zero only while it is handled as text. Converting it to a
            ' number gives 91, and writing that back shows "91".
            __ctrl.Value = "091"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            ' Three characters fit a code such as "091". Like the other limits here, this is
            ' enforced by the browser only.
            __ctrl.MaxLength = 3
            __ctrl.ID = "txtDefCountryCode"
            ' The same keypress digit filter as txtDateLimits. Here it is attached after the ID,
            ' which does not change its effect.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the App token box. Browsers cut a paste at the maxlength, so a 120-character
        ''' token pasted here keeps only its first 100 characters, without warning the user.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtApptoken() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtApptoken = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtApptoken"
            __ctrl.MaxLength = 100
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Message Url box. Its limit of 150 characters is 50 more than the hint and
        ''' label boxes allow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtMessageUrl() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtMessageUrl = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtMessageUrl"
            __ctrl.MaxLength = 150
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Payment Gateway Url box. It is 65% wide rather than 70%, with the same
        ''' 150-character limit as the other URL boxes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtPaymentgatewayUrl() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtPaymentgatewayUrl = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 65%;")
            __ctrl.ID = "txtPaymentgatewayUrl"
            __ctrl.MaxLength = 150
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Hospital Address box. The ID starts with a lowercase h, and
        ''' document.getElementById in page script is case-sensitive, so lookups by ID need this
        ''' exact spelling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxthospitalAddress() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txthospitalAddress = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txthospitalAddress"
            __ctrl.MaxLength = 150
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Website box. Its limit is 100 characters, lower than the 150 of the URL boxes
        ''' around it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtWebsite() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtWebsite = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtWebsite"
            __ctrl.MaxLength = 100
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Terms &amp; Conditions Link box. At 60% wide it is the narrowest of the text
        ''' boxes sized by percentage.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtTermsnConditions() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtTermsnConditions = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")
            __ctrl.ID = "txtTermsnConditions"
            __ctrl.MaxLength = 100
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Policy Link box. With a 100-character limit it holds a shorter link than the
        ''' 150-character URL boxes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtPolicyLink() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtPolicyLink = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtPolicyLink"
            __ctrl.MaxLength = 100
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Otp Text Format box. The text is posted as typed, so a value containing
        ''' markup such as &lt;b&gt; makes reading the form throw under the request validation
        ''' turned on in FrameworkInitialize.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtOtptextFormat() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtOtptextFormat = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtOtptextFormat"
            __ctrl.MaxLength = 100
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Appointment Hint box. The field and the ID both keep the spelling
        ''' txtAppoinmentHint, and every script or code-behind reference must match it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtAppoinmentHint() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtAppoinmentHint = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtAppoinmentHint"
            __ctrl.MaxLength = 100
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the box for Login Screen Label 1. It is 65% wide, the same as labels 2 and 3, and
        ''' allows 100 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtLoginScreenLbl1() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtLoginScreenLbl1 = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 65%;")
            __ctrl.ID = "txtLoginScreenLbl1"
            __ctrl.MaxLength = 100
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Emergency Label box. The template places it between Login Screen Label 1 and
        ''' Login Screen Label 2, not after all three.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtEmergencyLbl() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtEmergencyLbl = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtEmergencyLbl"
            __ctrl.MaxLength = 100
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the box for Login Screen Label 2, with the same 65% width and 100-character limit
        ''' as label 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtLoginScreenLbl2() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtLoginScreenLbl2 = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 65%;")
            __ctrl.ID = "txtLoginScreenLbl2"
            __ctrl.MaxLength = 100
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Ftp Files Public Url box, which allows 150 characters like the other URL
        ''' boxes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtFtpfilespublicUrl() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtFtpfilespublicUrl = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtFtpfilespublicUrl"
            __ctrl.MaxLength = 150
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the box for Login Screen Label 3, the last of the three label boxes. Its settings
        ''' match labels 1 and 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtLoginScreenLbl3() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtLoginScreenLbl3 = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 65%;")
            __ctrl.ID = "txtLoginScreenLbl3"
            __ctrl.MaxLength = 100
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Token Tracking box. Most text boxes here start with no value, but this one
        ''' does. A save made without editing it therefore posts lastToken back to the server.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtTokenTracking() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtTokenTracking = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtTokenTracking"
            ' "lastToken" is the default shown before any stored value is loaded.
            __ctrl.Value = "lastToken"
            __ctrl.MaxLength = 100
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Call Center Email box. Its type stays text and nothing here checks the
        ''' address format, so the browser accepts any characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtCallcenterEmail() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtCallcenterEmail = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtCallcenterEmail"
            ' This is the shortest text limit on the page, 50 characters. The browser stops longer
            ' addresses from being typed, but the server may still receive them.
            __ctrl.MaxLength = 50
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Host Url box. It is the last text box before the feedback list and the
        ''' editor, with a 150-character limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtHosturl() As Global.System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
            Me.txtHosturl = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
            __ctrl.ID = "txtHosturl"
            __ctrl.MaxLength = 150
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("pasteable", "true")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "EnableSelection")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds a DropDownList with no items. Until items are added, SelectedIndex is -1 and
        ''' SelectedItem is Nothing, and the rendered select has no options, so the browser posts no
        ''' value for it. Setting SelectedValue while the list is empty does not throw; the value is
        ''' held until items arrive through data binding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlcmbFeedBack() As Global.System.Web.UI.WebControls.DropDownList
            Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList
            __ctrl = New Global.System.Web.UI.WebControls.DropDownList
            Me.cmbFeedBack = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.CssClass = "input_option"
            ' Width is 65% rather than the 60px of the Yes/No switches, which suits longer option
            ' text.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 65%;")
            __ctrl.ID = "cmbFeedBack"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the About Description editor. The steps run in the same order as for the other
        ''' server controls: field, template owner, skin, then its own properties. The skin is
        ''' applied before TabIndex and the other properties are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControltxtAboutDescription() As Global.CKEditor.NET.CKEditorControl
            Dim __ctrl As Global.CKEditor.NET.CKEditorControl
            __ctrl = New Global.CKEditor.NET.CKEditorControl
            ' Code-behind reaches the editor only through the inherited txtAboutDescription field,
            ' which this line points at the new control.
            Me.txtAboutDescription = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            ' TabIndex is a Short, hence the conversion. A positive tab index puts this editor
            ' ahead of every field without one in keyboard order.
            __ctrl.TabIndex = CType(10,Short)
            __ctrl.ID = "txtAboutDescription"
            ' The limit of 250 belongs to the editor control. Server code should not assume that
            ' posted HTML stays within it.
            __ctrl.MaxLength = 250
            ' The editor loads its scripts from this folder, and the plugins named below are
            ' looked up under it as well.
            __ctrl.BasePath = "~/ckeditor"
            ' Mandatory is only written as a CSS class. Nothing in this builder requires a value,
            ' so the editor still posts when it is empty.
            __ctrl.CssClass = "Mandatory"
            ' A comma-separated list of plugin names. Each one must exist in the editor folder for
            ' the editor to load with these features.
            __ctrl.ExtraPlugins = "font,justify,indentblock"
            ' A fixed height of 100 pixels. Longer text scrolls inside the editor.
            __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(100.0,Global.System.Web.UI.WebControls.UnitType.Pixel)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the second message div. It gets the same class and the same style declarations as
        ''' DivMainMsg, so a change to one message's look has to be made in both builders to keep
        ''' them alike.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControldivMessage() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.divMessage = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "divMessage"
            ' It starts hidden and is styled the same as DivMainMsg. The line break inside the
            ' value is read as whitespace.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: red; margin-top: 7px; display: none; margin: 10px;"&ChrW(13)&ChrW(10)&"                            font-weight: bold;")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "divMessage")
            Dim __parser As Global.System.Web.UI.IParserAccessor
            __parser = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        "))
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the hidden button that the panel's trigger listens to. Because the panel lists
        ''' its ServerClick as an asynchronous trigger, a click returns only the panel's content,
        ''' not the whole page.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlbtnUpdate() As Global.System.Web.UI.HtmlControls.HtmlInputButton
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton
            Me.btnUpdate = __ctrl
            __ctrl.TemplateControl = Me
            ' With type button, the browser does not submit the form when the button is clicked. A
            ' postback depends on click script that the control renders, or on page script that
            ' starts it.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
            __ctrl.ID = "btnUpdate"
            ' It is hidden, so a user cannot click it. ServerClick fires only when it is clicked
            ' from script.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds a third hidden div with no class and only whitespace inside. Any text it shows
        ''' has to be set at run time, and showing it needs a style change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlSvingMasg() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.SvingMasg = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "SvingMasg"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim __parser As Global.System.Web.UI.IParserAccessor
            __parser = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        "))
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The body of the updPatientAppList template. It appends, in render order, every setting
        ''' control of the form together with the static markup between them. The literals open and
        ''' close the option_box divs, so each control lands in the box whose label comes before it.
        ''' Moving a control call without its neighbouring literals breaks that nesting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.Control)
            ' __ctrl is the container that the panel passes to the template, not the page. Every
            ' control added below becomes a child of that container and is re-rendered with the
            ' panel.
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            ' divErrorMessage is plain markup, not a server control. Server code cannot reach it;
            ' only client script can.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                 <div id="&ChrW(34)&"divErrorMessage"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"            </div>"&ChrW(13)&ChrW(10)&"                <div class="&ChrW(34)&"clear"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                </div>"&ChrW(13)&ChrW(10)&"                <br />"&ChrW(13)&ChrW(10)&ChrW(13)&ChrW(10)&"                <div class="&ChrW(34)&"clear"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                </div>"&ChrW(13)&ChrW(10)&"                "))
            Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            ' DivMainMsg follows the plain error div and comes before the first resource chunk, so
            ' it renders above the switches.
            ctrl = Me.__BuildControlDivMainMsg
            __parser.AddParsedSubObject(ctrl)
            ' Static markup from the string resource, 422 characters from offset 0. The chunks
            ' chain end to end: 0+422=422, 422+336=758, 758+411=1169. The true flag marks the
            ' chunk as ASCII-only.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 422, true))
            Dim DropDownList4 As Global.System.Web.UI.WebControls.DropDownList
            ' Local names such as DropDownList4 exist only inside this method. The control's ID
            ' and its inherited field are decided by the builder alone.
            DropDownList4 = Me.__BuildControlcmbEnableAppointments
            ' The first switch added to the panel.
            __parser.AddParsedSubObject(DropDownList4)
            ' This literal, like each one of its shape, closes the option_box div opened before it
            ' and opens the next. It carries the label for the control added right after it, here
            ' Email Appointment.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable <b>Email Appointment</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList5 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList5 = Me.__BuildControlcmbEmailAppointment
            __parser.AddParsedSubObject(DropDownList5)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                            <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable <b>Consultation History</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList28 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList28 = Me.__BuildControlcmbConsultHistory
            __parser.AddParsedSubObject(DropDownList28)
            ' Label wording varies between Enable, Allow, Show and Require, but each box uses the
            ' classes option_box W40 FLL. Some literals put two spaces between the classes, which
            ' browsers treat the same as one.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                           <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable  <b>Tele Consultation</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList6 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList6 = Me.__BuildControlcmbTeleConsultation
            __parser.AddParsedSubObject(DropDownList6)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                        <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable <b>Prescription </b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList7 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList7 = Me.__BuildControlcmbPrescription
            __parser.AddParsedSubObject(DropDownList7)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Allow <b>Appointment Cancellation </b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList8 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList8 = Me.__BuildControlcmbAppCancel
            __parser.AddParsedSubObject(DropDownList8)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable <b>Investigation Results </b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList9 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList9 = Me.__BuildControlcmbInvestigation
            __parser.AddParsedSubObject(DropDownList9)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable <b>Arrival Marking</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList10 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList10 = Me.__BuildControlcmbArrivalMarking
            __parser.AddParsedSubObject(DropDownList10)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable <b>Immunization</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList1 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList1 = Me.__BuildControlcmbImmunization
            __parser.AddParsedSubObject(DropDownList1)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>MRD Mandatory</b> "&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList2 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList2 = Me.__BuildControlcmbMrdmandatory
            __parser.AddParsedSubObject(DropDownList2)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable <b>Treatment Summary</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList3 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList3 = Me.__BuildControlcmbTreatmentSummary
            __parser.AddParsedSubObject(DropDownList3)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable  <b>Doctor Rating</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList11 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList11 = Me.__BuildControlcmbDoctorRating
            __parser.AddParsedSubObject(DropDownList11)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                        <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable <b>PACS</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList12 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList12 = Me.__BuildControlcmbPacsEnable
            __parser.AddParsedSubObject(DropDownList12)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                          <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Show  <b>Booking ID</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList13 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList13 = Me.__BuildControlcmbShowbookingId
            __parser.AddParsedSubObject(DropDownList13)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                          <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable <b>Feedback Form</b>"&ChrW(13)&ChrW(10)&"                             "))
            Dim DropDownList14 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList14 = Me.__BuildControlcmbFeedbackForm
            __parser.AddParsedSubObject(DropDownList14)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Show <b>Time With Token</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList15 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList15 = Me.__BuildControlcmbShowtimewithtoken
            __parser.AddParsedSubObject(DropDownList15)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable <b>Documents </b>"&ChrW(13)&ChrW(10)&"                             "))
            Dim DropDownList26 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList26 = Me.__BuildControlcmbDocuments
            __parser.AddParsedSubObject(DropDownList26)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                      <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Require <b>Member OTP</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList16 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList16 = Me.__BuildControlcmbMemberOtpRequire
            __parser.AddParsedSubObject(DropDownList16)
            ' The label adds For Lab Reports outside the bold text, so the bold part reads only
            ' Password Protection.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable <b>Password Protection</b> For Lab Reports"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList29 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList29 = Me.__BuildControlcmbPasswordProtection
            __parser.AddParsedSubObject(DropDownList29)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                       <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Enable  <b>Bill Payment</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList30 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList30 = Me.__BuildControlcmbBillScreen
            __parser.AddParsedSubObject(DropDownList30)
            ' This literal closes the Bill Payment box and opens the full-width Password Hint box.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                          <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Password Hint</b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText4 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText4 = Me.__BuildControltxtPasswordHint
            __parser.AddParsedSubObject(HtmlInputText4)
            ' The switch boxes and text boxes are interleaved here. SignUp MRD Mandatory comes
            ' after Password Hint, not among the other switches.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                          <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                              <b>SignUp MRD Mandatory</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim DropDownList17 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList17 = Me.__BuildControlcmbSignUpMandatory
            ' The box holding this switch has no inline width of 100%, unlike the text-box boxes
            ' around it, so it keeps the width its classes give.
            __parser.AddParsedSubObject(DropDownList17)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                        <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&" style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Date Limits</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim HtmlInputText5 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText5 = Me.__BuildControltxtDateLimits
            ' The Date Limits and Country Code boxes are full width, but their inputs stay fixed
            ' at 40px.
            __parser.AddParsedSubObject(HtmlInputText5)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                        <div class="&ChrW(34)&"option_box W40 FLL"&ChrW(34)&" style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                            Default <b>Country Code</b>"&ChrW(13)&ChrW(10)&"                            "))
            Dim HtmlInputText6 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText6 = Me.__BuildControltxtDefCountryCode
            __parser.AddParsedSubObject(HtmlInputText6)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                            <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>App token</b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText7 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText7 = Me.__BuildControltxtApptoken
            __parser.AddParsedSubObject(HtmlInputText7)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Message Url</b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText8 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText8 = Me.__BuildControltxtMessageUrl
            __parser.AddParsedSubObject(HtmlInputText8)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Payment Gateway Url</b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText9 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText9 = Me.__BuildControltxtPaymentgatewayUrl
            __parser.AddParsedSubObject(HtmlInputText9)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Hospital Address</b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText10 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText10 = Me.__BuildControltxthospitalAddress
            __parser.AddParsedSubObject(HtmlInputText10)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                        "&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Website </b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText11 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText11 = Me.__BuildControltxtWebsite
            __parser.AddParsedSubObject(HtmlInputText11)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Terms & Conditions Link</b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText12 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText12 = Me.__BuildControltxtTermsnConditions
            __parser.AddParsedSubObject(HtmlInputText12)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Policy Link </b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText13 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText13 = Me.__BuildControltxtPolicyLink
            __parser.AddParsedSubObject(HtmlInputText13)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                        "&ChrW(13)&ChrW(10)&"                          <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Otp Text Format</b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText14 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText14 = Me.__BuildControltxtOtptextFormat
            __parser.AddParsedSubObject(HtmlInputText14)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Appointment Hint </b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText15 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText15 = Me.__BuildControltxtAppoinmentHint
            __parser.AddParsedSubObject(HtmlInputText15)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                           <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Login Screen Label 1 </b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText16 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText16 = Me.__BuildControltxtLoginScreenLbl1
            __parser.AddParsedSubObject(HtmlInputText16)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Emergency Label </b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText17 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText17 = Me.__BuildControltxtEmergencyLbl
            __parser.AddParsedSubObject(HtmlInputText17)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Login Screen Label 2 </b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText18 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText18 = Me.__BuildControltxtLoginScreenLbl2
            __parser.AddParsedSubObject(HtmlInputText18)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Ftp Files Public Url </b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText19 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText19 = Me.__BuildControltxtFtpfilespublicUrl
            __parser.AddParsedSubObject(HtmlInputText19)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Login Screen Label 3 </b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText20 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText20 = Me.__BuildControltxtLoginScreenLbl3
            __parser.AddParsedSubObject(HtmlInputText20)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Token Tracking </b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText21 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText21 = Me.__BuildControltxtTokenTracking
            __parser.AddParsedSubObject(HtmlInputText21)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Call Center Email </b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText22 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText22 = Me.__BuildControltxtCallcenterEmail
            __parser.AddParsedSubObject(HtmlInputText22)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Host Url </b>"&ChrW(13)&ChrW(10)&"                          "))
            Dim HtmlInputText23 As Global.System.Web.UI.HtmlControls.HtmlInputText
            HtmlInputText23 = Me.__BuildControltxtHosturl
            ' Host Url is the last text box added. After it come the feedback list and the editor.
            __parser.AddParsedSubObject(HtmlInputText23)
            ' This label opens the box for cmbFeedBack, a different control from cmbFeedbackForm
            ' added earlier.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W40 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>Feedback Form </b>"&ChrW(13)&ChrW(10)&"                               "))
            Dim DropDownList18 As Global.System.Web.UI.WebControls.DropDownList
            DropDownList18 = Me.__BuildControlcmbFeedBack
            ' cmbFeedBack is added inside a box whose bold label reads Feedback Form, the same
            ' caption as the box holding cmbFeedbackForm earlier. The two fields therefore show
            ' identical captions on the page.
            __parser.AddParsedSubObject(DropDownList18)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                         <div class="&ChrW(34)&"option_box  W80 FLL"&ChrW(34)&"  style="&ChrW(34)&"width: 100%"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                             <b>About Description</b>"&ChrW(13)&ChrW(10)&"                              "))
            Dim CKEditorControl1 As Global.CKEditor.NET.CKEditorControl
            CKEditorControl1 = Me.__BuildControltxtAboutDescription
            ' The editor is the last control added before the remaining resource chunks. Its box
            ' uses class W80, where the other boxes use W40.
            __parser.AddParsedSubObject(CKEditorControl1)
            ' The next resource chunk: 336 characters starting at 422, where the first chunk
            ' ended.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(422, 336, true))
            Dim divMessagectrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            divMessagectrl = Me.__BuildControldivMessage
            ' divMessage is added between the two trailing resource chunks, so it renders below
            ' the About Description editor, still inside the panel.
            __parser.AddParsedSubObject(divMessagectrl)
            ' 411 characters starting at 758, which is 422+336. The chunk ends at 1169, where the
            ' page-level chunk starts.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(758, 411, true))
            Dim HtmlInputButtonctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton
            HtmlInputButtonctrl = Me.__BuildControlbtnUpdate
            ' btnUpdate is added after the last resource chunk. The trigger built by
            ' __BuildControl__control67 finds it here by its ID.
            __parser.AddParsedSubObject(HtmlInputButtonctrl)
            ' Closes the box that holds btnUpdate.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                        </div>"&ChrW(13)&ChrW(10)&"                           "&ChrW(13)&ChrW(10)&"                        "))
            Dim SvingMasgctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            SvingMasgctrl = Me.__BuildControlSvingMasg
            ' SvingMasg comes after the box that holds btnUpdate. It is the last server control in
            ' the template.
            __parser.AddParsedSubObject(SvingMasgctrl)
            ' Closes the panel's markup. BodyCover is plain hidden markup, so only client script
            ' can show it.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"                    </div>"&ChrW(13)&ChrW(10)&"                </div>"&ChrW(13)&ChrW(10)&ChrW(13)&ChrW(10)&"                  "&ChrW(13)&ChrW(10)&"                <div id="&ChrW(34)&"BodyCover"&ChrW(34)&" class="&ChrW(34)&"hideContent"&ChrW(34)&" style="&ChrW(34)&"display: none;"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"                </div>"&ChrW(13)&ChrW(10)&"               "&ChrW(13)&ChrW(10)&"            "))
        End Sub
        
        ''' <summary>
        ''' Builds the panel's single trigger. ControlID is matched against control IDs when the
        ''' panel sets up its triggers. If no control named btnUpdate is found, the page throws
        ''' InvalidOperationException, so renaming the button means changing this string too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control67() As Global.System.Web.UI.AsyncPostBackTrigger
            Dim __ctrl As Global.System.Web.UI.AsyncPostBackTrigger
            __ctrl = New Global.System.Web.UI.AsyncPostBackTrigger
            __ctrl.ControlID = "btnUpdate"
            ' ServerClick is the event HtmlInputButton raises. Any other event name here will not
            ' resolve.
            __ctrl.EventName = "ServerClick"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Adds the one trigger to the panel's Triggers collection. The panel sets the trigger up
        ''' from there, after its own ID and template are in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control66(ByVal __ctrl As Global.System.Web.UI.UpdatePanelTriggerCollection)
            Dim asyncPostBackTrigger1 As Global.System.Web.UI.AsyncPostBackTrigger
            asyncPostBackTrigger1 = Me.__BuildControl__control67
            __ctrl.Add(asyncPostBackTrigger1)
        End Sub
        
        ''' <summary>
        ''' Builds the UpdatePanel. UpdateMode and ChildrenAsTriggers keep their defaults, Always
        ''' and true. The panel therefore re-renders on every asynchronous postback of the page, and
        ''' any postback control inside it posts asynchronously.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlupdPatientAppList() As Global.System.Web.UI.UpdatePanel
            Dim __ctrl As Global.System.Web.UI.UpdatePanel
            __ctrl = New Global.System.Web.UI.UpdatePanel
            Me.updPatientAppList = __ctrl
            ' The template runs when the panel creates its contents, not here. The inherited
            ' fields for the controls inside stay Nothing until then.
            __ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control2)
            ' The ScriptManager's client script finds the panel's rendered element by this id when
            ' it swaps in new content after an asynchronous postback.
            __ctrl.ID = "updPatientAppList"
            ' Triggers are added after the ID and the template are set.
            Me.__BuildControl__control66(__ctrl.Triggers)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the page's server form. A page may hold only one visible server form, and the
        ''' ScriptManager and every posting control must sit inside it, which is why both are
        ''' children here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlformPatientAppSettings() As Global.System.Web.UI.HtmlControls.HtmlForm
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlForm
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlForm
            Me.formPatientAppSettings = __ctrl
            ' The form's id appears in the rendered form tag. The postback script the page writes
            ' looks the form up by this id, so script that submits by id depends on it.
            __ctrl.ID = "formPatientAppSettings"
            Dim __parser As Global.System.Web.UI.IParserAccessor
            __parser = __ctrl
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"    "))
            Dim Scriptmanager1ctrl As Global.System.Web.UI.ScriptManager
            Scriptmanager1ctrl = Me.__BuildControlScriptmanager1
            ' The ScriptManager is placed before the panel. See its builder.
            __parser.AddParsedSubObject(Scriptmanager1ctrl)
            ' Static heading markup that renders above the panel.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"    <div class="&ChrW(34)&"content_box"&ChrW(34)&">"&ChrW(13)&ChrW(10)&"           "&ChrW(13)&ChrW(10)&"        <h2>"&ChrW(13)&ChrW(10)&"            Patient App Settings</h2>"&ChrW(13)&ChrW(10)&"        "))
            Dim updPatientAppListctrl As Global.System.Web.UI.UpdatePanel
            updPatientAppListctrl = Me.__BuildControlupdPatientAppList
            ' The panel is added last, inside the content box.
            __parser.AddParsedSubObject(updPatientAppListctrl)
            ' Closes the content_box div that the heading literal opened, after the panel.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"   "&ChrW(13)&ChrW(10)&ChrW(13)&ChrW(10)&"           "&ChrW(13)&ChrW(10)&"        </div>"&ChrW(13)&ChrW(10)&"    "))
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the page's top-level children in render order: the static markup before the form,
        ''' the form, then the closing tags. The form builder creates the ScriptManager and the
        ''' panel, and the panel holds the template that builds every setting control.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControlTree(ByVal __ctrl As Global.ASP.pp_patientappsettings_aspx)
            ' The culture is set before any control is created, so culture-dependent values in the
            ' builders use it.
            Me.InitializeCulture
            ' The page itself is the parent here, so these three children sit outside the form,
            ' before and after it.
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            ' The page-level chunk: 4724 characters starting at 1169, which is 758+411. It is
            ' everything that renders before the form.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1169, 4724, true))
            Dim formPatientAppSettingsctrl As Global.System.Web.UI.HtmlControls.HtmlForm
            formPatientAppSettingsctrl = Me.__BuildControlformPatientAppSettings
            ' The form is the page's only server control child. The chunk before it and the
            ' closing literal after it are plain text.
            __parser.AddParsedSubObject(formPatientAppSettingsctrl)
            ' Closing tags, written as a plain literal after the form.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(ChrW(13)&ChrW(10)&"</body>"&ChrW(13)&ChrW(10)&"</html>"&ChrW(13)&ChrW(10)))
        End Sub
        
        ''' <summary>
        ''' Runs once per request from the base ProcessRequest, before any Init event. The string
        ''' resource pointer must be set before the tree is built, because each resource-based
        ''' literal reads its text through that pointer by offset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub FrameworkInitialize()
            ' The base setup runs before the tree is built. Page-level settings such as the
            ' stylesheet theme, which ApplyStyleSheetSkin reads in the builders, are therefore
            ' already in place.
            MyBase.FrameworkInitialize
            ' Points the literal chunks at the shared resource, starting at offset 0.
            Me.SetStringResourcePointer(Global.ASP.pp_patientappsettings_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers the .aspx and .vb dependencies read in the constructor.
            Me.AddWrappedFileDependencies(Global.ASP.pp_patientappsettings_aspx.__fileDependencies)
            ' Turns on request validation. Form, query string and cookie values are checked when
            ' read, and a value that looks like markup throws HttpRequestValidationException.
            Me.Request.ValidateInput
        End Sub
        
        ''' <summary>
        ''' Returns the same fixed number for every instance of this page. The framework folds this
        ''' value into the check on posted view state, so changing it makes view state from pages
        ''' rendered before the change fail that check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function GetTypeHashCode() As Integer
            Return 831373608
        End Function
        
        ''' <summary>
        ''' Only forwards to the base class. The whole page life cycle, including
        ''' FrameworkInitialize and every page event, runs inside this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
