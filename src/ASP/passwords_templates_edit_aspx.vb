' Builds the CustomizeFieldsPage tab of the template editor as one Telerik RadPageView and fills
' it with child controls in a fixed sequence. The single method creates the page view, stores it
' in the protected WithEvents field CustomizeFieldsPage declared on the base class, applies the
' page's stylesheet skin and an ID, then calls one builder per child and hands each result to the
' page view through IParserAccessor. The sequence is a hint image, nine standard-field rows of
' three checkboxes, a second image, and ten custom-field rows of ten controls each, with a
' LiteralControl before, between and after all of them. Once the last child is attached, a
' five-slot array goes to __PageInspector_SetTraceData and the finished page view is returned.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class passwords_templates_edit_aspx
        Inherits Global.passwords_templates_edit

        ''' <summary>
        ''' Marked with DebuggerNonUserCode, so a debugger running with Just My Code steps over this
        ''' method rather than into it. The method takes no arguments. The only field it assigns
        ''' itself is CustomizeFieldsPage, and it does so before any child exists. The value it
        ''' returns is that same instance, holding 259 children: 129 controls and 130 literals,
        ''' counted from the AddParsedSubObject calls below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlCustomizeFieldsPage() As Telerik.Web.UI.RadPageView
            ' A fresh RadPageView starts with an empty Controls collection and no ID. Everything
            ' that later appears inside the tab is added to this one instance below.
            Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            ' Assigning the field first means that anything run while the children are being built
            ' already sees CustomizeFieldsPage set. Because the field is declared WithEvents, this
            ' assignment also connects any handlers written with Handles CustomizeFieldsPage to
            ' this instance. Moving the line after the AddParsedSubObject calls would leave the
            ' field Nothing for that whole stretch.
            CustomizeFieldsPage = pageView
            ' Passes the current page as the Page argument, so the page's stylesheet theme
            ' supplies skin values for this RadPageView. It runs before the ID is set and before
            ' any child is attached, so properties set afterwards take precedence over the skin's
            ' values.
            pageView.ApplyStyleSheetSkin(Me)
            ' The ID string and the field name happen to match but are independent. Renaming the
            ' field does not change the ID, and any lookup by this string, such as FindControl,
            ' depends only on the string.
            pageView.ID = "CustomizeFieldsPage"
            ' literal360 is built here, ahead of the other locals, but it is not attached until
            ' the first AddParsedSubObject call. A child's position depends only on when it is
            ' added, so building it early changes nothing in the layout.
            Dim literal360 As LiteralControl = __BuildControl__control360()
            ' The locals declared from here down to the parser line are listed in an order
            ' unrelated to the layout. Several Dim lines also pair unrelated controls, such as a
            ' standard-field checkbox with a custom-field checkbox. Neither the pairing nor the
            ' order has any effect at run time, because each local is assigned exactly once and
            ' passed exactly once further down.
            Dim newUserNameCheckBox, newGenericField3CheckBox As CheckBox
            Dim literal452 As LiteralControl
            Dim newGenericField3Label As Label
            Dim literal453 As LiteralControl
            Dim newGenericField3Textbox As TextBox
            Dim literal454 As LiteralControl
            Dim newGenericField3RequiredCheckBox As CheckBox
            Dim literal455 As LiteralControl
            Dim newGenericField3EncryptCheckBox As CheckBox
            Dim literal456, literal365 As LiteralControl
            Dim newGenericField3HideColumnCheckBox As CheckBox
            Dim literal457 As LiteralControl
            ' The type selector for custom field 3 is a Telerik RadComboBox rather than a plain
            ' DropDownList. Its builder uses the GenField prefix, while the other builders for the
            ' same row use GenericField, so a search for one spelling misses the other.
            Dim newGenField3FieldType As Telerik.Web.UI.RadComboBox
            Dim literal466 As LiteralControl
            ' Three HtmlGenericControl containers belong to each custom field, named with the
            ' Password, Select and Radio prefixes. They are typed as HtmlGenericControl, so code
            ' reaching them through these locals gets only the generic HTML element members, such
            ' as attributes and children.
            Dim newPasswordField3Settings As HtmlGenericControl
            Dim literal476 As LiteralControl
            Dim newSelectField3Settings As HtmlGenericControl
            Dim literal479 As LiteralControl
            Dim newRadioField3Settings As HtmlGenericControl
            Dim literal482 As LiteralControl
            Dim newUserNameRequiredCheckBox, newGenericField4CheckBox As CheckBox
            Dim literal483 As LiteralControl
            Dim newGenericField4Label As Label
            Dim literal484 As LiteralControl
            Dim newGenericField4Textbox As TextBox
            Dim literal485 As LiteralControl
            Dim newGenericField4RequiredCheckBox As CheckBox
            Dim literal486 As LiteralControl
            Dim newGenericField4EncryptCheckBox As CheckBox
            Dim literal487, literal366 As LiteralControl
            Dim newGenericField4HideColumnCheckBox As CheckBox
            Dim literal488 As LiteralControl
            Dim newGenField4FieldType As Telerik.Web.UI.RadComboBox
            Dim literal497 As LiteralControl
            Dim newPasswordField4Settings As HtmlGenericControl
            Dim literal507 As LiteralControl
            Dim newSelectField4Settings As HtmlGenericControl
            Dim literal510 As LiteralControl
            Dim newRadioField4Settings As HtmlGenericControl
            Dim literal513 As LiteralControl
            Dim newUserNameHideColumnCheckBox, newGenericField5CheckBox As CheckBox
            Dim literal514 As LiteralControl
            Dim newGenericField5Label As Label
            Dim literal515 As LiteralControl
            Dim newGenericField5Textbox As TextBox
            Dim literal516 As LiteralControl
            Dim newGenericField5RequiredCheckBox As CheckBox
            Dim literal517 As LiteralControl
            Dim newGenericField5EncryptCheckBox As CheckBox
            Dim literal518, literal367 As LiteralControl
            Dim newGenericField5HideColumnCheckBox As CheckBox
            Dim literal519 As LiteralControl
            Dim newGenField5FieldType As Telerik.Web.UI.RadComboBox
            Dim literal528 As LiteralControl
            Dim newPasswordField5Settings As HtmlGenericControl
            Dim literal538 As LiteralControl
            Dim newSelectField5Settings As HtmlGenericControl
            Dim literal541 As LiteralControl
            Dim newRadioField5Settings As HtmlGenericControl
            Dim literal544 As LiteralControl
            Dim newDescriptionCheckBox, newGenericField6CheckBox As CheckBox
            Dim literal545 As LiteralControl
            Dim newGenericField6Label As Label
            Dim literal546 As LiteralControl
            Dim newGenericField6Textbox As TextBox
            Dim literal547 As LiteralControl
            Dim newGenericField6RequiredCheckBox As CheckBox
            Dim literal548 As LiteralControl
            Dim newGenericField6EncryptCheckBox As CheckBox
            Dim literal549, literal368 As LiteralControl
            Dim newGenericField6HideColumnCheckBox As CheckBox
            Dim literal550 As LiteralControl
            Dim newGenField6FieldType As Telerik.Web.UI.RadComboBox
            Dim literal559 As LiteralControl
            Dim newPasswordField6Settings As HtmlGenericControl
            Dim literal569 As LiteralControl
            Dim newSelectField6Settings As HtmlGenericControl
            Dim literal572 As LiteralControl
            Dim newRadioField6Settings As HtmlGenericControl
            Dim literal575 As LiteralControl
            Dim newDescriptionRequiredCheckBox, newGenericField7CheckBox As CheckBox
            Dim literal576 As LiteralControl
            Dim newGenericField7Label As Label
            Dim literal577 As LiteralControl
            Dim newGenericField7Textbox As TextBox
            Dim literal578 As LiteralControl
            Dim newGenericField7RequiredCheckBox As CheckBox
            Dim literal579 As LiteralControl
            Dim newGenericField7EncryptCheckBox As CheckBox
            Dim literal580, literal369 As LiteralControl
            Dim newGenericField7HideColumnCheckBox As CheckBox
            Dim literal581 As LiteralControl
            Dim newGenField7FieldType As Telerik.Web.UI.RadComboBox
            Dim literal590 As LiteralControl
            Dim newPasswordField7Settings As HtmlGenericControl
            Dim literal600 As LiteralControl
            Dim newSelectField7Settings As HtmlGenericControl
            Dim literal603 As LiteralControl
            Dim newRadioField7Settings As HtmlGenericControl
            Dim literal606 As LiteralControl
            ' newHintImage is declared in the middle of the custom-field locals but is the second
            ' child attached, immediately after literal360. This shows again that declaration
            ' position says nothing about where a control lands.
            Dim newHintImage As Image
            Dim newDescriptionHideColumnCheckBox, newGenericField8CheckBox As CheckBox
            Dim literal607 As LiteralControl
            Dim newGenericField8Label As Label
            Dim literal608 As LiteralControl
            Dim newGenericField8Textbox As TextBox
            Dim literal609 As LiteralControl
            Dim newGenericField8RequiredCheckBox As CheckBox
            Dim literal610 As LiteralControl
            Dim newGenericField8EncryptCheckBox As CheckBox
            Dim literal611, literal370 As LiteralControl
            Dim newGenericField8HideColumnCheckBox As CheckBox
            Dim literal612 As LiteralControl
            Dim newGenField8FieldType As Telerik.Web.UI.RadComboBox
            Dim literal621 As LiteralControl
            Dim newPasswordField8Settings As HtmlGenericControl
            Dim literal631 As LiteralControl
            Dim newSelectField8Settings As HtmlGenericControl
            Dim literal634 As LiteralControl
            Dim newRadioField8Settings As HtmlGenericControl
            Dim literal637 As LiteralControl
            Dim newAccountTypeCheckBox, newGenericField9CheckBox As CheckBox
            Dim literal638 As LiteralControl
            Dim newGenericField9Label As Label
            Dim literal639 As LiteralControl
            Dim newGenericField9Textbox As TextBox
            Dim literal640 As LiteralControl
            Dim newGenericField9RequiredCheckBox As CheckBox
            Dim literal641 As LiteralControl
            Dim newGenericField9EncryptCheckBox As CheckBox
            Dim literal642, literal371 As LiteralControl
            Dim newGenericField9HideColumnCheckBox As CheckBox
            Dim literal643 As LiteralControl
            Dim newGenField9FieldType As Telerik.Web.UI.RadComboBox
            Dim literal652 As LiteralControl
            Dim newPasswordField9Settings As HtmlGenericControl
            Dim literal662 As LiteralControl
            Dim newSelectField9Settings As HtmlGenericControl
            Dim literal665 As LiteralControl
            Dim newRadioField9Settings As HtmlGenericControl
            Dim literal668 As LiteralControl
            Dim newAccountTypeRequiredCheckBox, newGenericField10CheckBox As CheckBox
            Dim literal669 As LiteralControl
            Dim newGenericField10Label As Label
            Dim literal670 As LiteralControl
            Dim newGenericField10Textbox As TextBox
            Dim literal671 As LiteralControl
            Dim newGenericField10RequiredCheckBox As CheckBox
            Dim literal672 As LiteralControl
            Dim newGenericField10EncryptCheckBox As CheckBox
            Dim literal673, literal372 As LiteralControl
            Dim newGenericField10HideColumnCheckBox As CheckBox
            Dim literal674 As LiteralControl
            Dim newGenField10FieldType As Telerik.Web.UI.RadComboBox
            Dim literal683 As LiteralControl
            Dim newPasswordField10Settings As HtmlGenericControl
            Dim literal693 As LiteralControl
            Dim newSelectField10Settings As HtmlGenericControl
            Dim literal696 As LiteralControl
            Dim newRadioField10Settings As HtmlGenericControl
            Dim literal699 As LiteralControl
            ' newAccountTypeHideColumnCheckBox is the only checkbox on a Dim line by itself in
            ' this stretch. That changes nothing beyond the declaration; the control is still
            ' added in the AccountType row alongside the other two AccountType checkboxes.
            Dim newAccountTypeHideColumnCheckBox As CheckBox
            Dim literal373 As LiteralControl
            Dim newURLCheckBox As CheckBox
            Dim literal374, literal361 As LiteralControl
            Dim newURLRequiredCheckBox As CheckBox
            Dim literal375 As LiteralControl
            Dim newURLHideColumnCheckBox As CheckBox
            Dim literal376 As LiteralControl
            Dim newPasswordCheckBox As CheckBox
            Dim literal377 As LiteralControl
            Dim newPasswordRequiredCheckBox As CheckBox
            Dim literal378 As LiteralControl
            Dim newPasswordHideColumnCheckBox As CheckBox
            Dim literal379 As LiteralControl
            Dim newTitleCheckBox, newPasswordStrengthCheckBox As CheckBox
            Dim literal380 As LiteralControl
            Dim newPasswordStrengthRequiredCheckBox As CheckBox
            Dim literal381 As LiteralControl
            Dim newPasswordStrengthHideColumnCheckBox As CheckBox
            Dim literal382 As LiteralControl
            Dim newExpiryDateCheckBox As CheckBox
            Dim literal383 As LiteralControl
            Dim newExpiryDateRequiredCheckBox As CheckBox
            Dim literal384, literal362 As LiteralControl
            Dim newExpiryDateHideColumnCheckBox As CheckBox
            Dim literal385 As LiteralControl
            Dim newNotesCheckBox As CheckBox
            Dim literal386 As LiteralControl
            Dim newNotesRequiredCheckBox As CheckBox
            Dim literal387 As LiteralControl
            Dim newNotesHideColumnCheckBox As CheckBox
            Dim literal388 As LiteralControl
            ' newImage18 is the second of the two Image children. It is attached between the Notes
            ' row and the first custom-field row and is the only non-literal control in that gap.
            Dim newImage18 As Image
            Dim literal389 As LiteralControl
            Dim newTitleRequiredCheckBox, newGenericField1CheckBox As CheckBox
            Dim literal390 As LiteralControl
            Dim newGenericField1Label As Label
            Dim literal391 As LiteralControl
            Dim newGenericField1Textbox As TextBox
            Dim literal392 As LiteralControl
            Dim newGenericField1RequiredCheckBox As CheckBox
            Dim literal393 As LiteralControl
            Dim newGenericField1EncryptCheckBox As CheckBox
            Dim literal394, literal363 As LiteralControl
            Dim newGenericField1HideColumnCheckBox As CheckBox
            Dim literal395 As LiteralControl
            Dim newGenField1FieldType As Telerik.Web.UI.RadComboBox
            Dim literal404 As LiteralControl
            Dim newPasswordField1Settings As HtmlGenericControl
            Dim literal414 As LiteralControl
            Dim newSelectField1Settings As HtmlGenericControl
            Dim literal417 As LiteralControl
            Dim newRadioField1Settings As HtmlGenericControl
            Dim literal420 As LiteralControl
            Dim newTitleHideColumnCheckBox, newGenericField2CheckBox As CheckBox
            Dim literal421 As LiteralControl
            Dim newGenericField2Label As Label
            Dim literal422 As LiteralControl
            Dim newGenericField2Textbox As TextBox
            Dim literal423 As LiteralControl
            Dim newGenericField2RequiredCheckBox As CheckBox
            Dim literal424 As LiteralControl
            Dim newGenericField2EncryptCheckBox As CheckBox
            Dim literal425, literal364 As LiteralControl
            Dim newGenericField2HideColumnCheckBox As CheckBox
            Dim literal426 As LiteralControl
            Dim newGenField2FieldType As Telerik.Web.UI.RadComboBox
            Dim literal435 As LiteralControl
            Dim newPasswordField2Settings As HtmlGenericControl
            Dim literal445 As LiteralControl
            Dim newSelectField2Settings As HtmlGenericControl
            Dim literal448 As LiteralControl
            Dim newRadioField2Settings As HtmlGenericControl
            Dim literal451 As LiteralControl
            ' The cast gives access to AddParsedSubObject, which Control implements through
            ' IParserAccessor so that it can be called from outside the control. Every child below
            ' is attached through this one reference, and the order of the calls is the order in
            ' which the children are handed to the page view.
            Dim parser As IParserAccessor = pageView
            ' First child. To move a control on the tab, move its pair of lines, the builder call
            ' and the AddParsedSubObject call, within this sequence; moving its Dim has no effect.
            ' Each pair keeps the builder call directly before the add, so a builder never sees
            ' its control already attached.
            parser.AddParsedSubObject(literal360)
            ' The hint image comes before any field row, so it sits at the top of the tab, with
            ' literal360 before it and literal361 after it.
            newHintImage = __BuildControlHintImage()
            parser.AddParsedSubObject(newHintImage)
            literal361 = __BuildControl__control361()
            parser.AddParsedSubObject(literal361)
            ' The Title row starts here and sets the pattern followed by all nine standard-field
            ' rows: a plain checkbox, a Required checkbox and a HideColumn checkbox, each followed
            ' by its own literal. None of these nine rows has an Encrypt checkbox, a label, a text
            ' box or a type combo; those appear only in the custom-field rows further down.
            newTitleCheckBox = __BuildControlTitleCheckBox()
            parser.AddParsedSubObject(newTitleCheckBox)
            literal362 = __BuildControl__control362()
            parser.AddParsedSubObject(literal362)
            newTitleRequiredCheckBox = __BuildControlTitleRequiredCheckBox()
            parser.AddParsedSubObject(newTitleRequiredCheckBox)
            literal363 = __BuildControl__control363()
            parser.AddParsedSubObject(literal363)
            newTitleHideColumnCheckBox = __BuildControlTitleHideColumnCheckBox()
            parser.AddParsedSubObject(newTitleHideColumnCheckBox)
            literal364 = __BuildControl__control364()
            parser.AddParsedSubObject(literal364)
            ' UserName row, the second of the nine standard rows. Its three checkboxes follow the
            ' same plain, Required, HideColumn order used for Title.
            newUserNameCheckBox = __BuildControlUserNameCheckBox()
            parser.AddParsedSubObject(newUserNameCheckBox)
            literal365 = __BuildControl__control365()
            parser.AddParsedSubObject(literal365)
            newUserNameRequiredCheckBox = __BuildControlUserNameRequiredCheckBox()
            parser.AddParsedSubObject(newUserNameRequiredCheckBox)
            literal366 = __BuildControl__control366()
            parser.AddParsedSubObject(literal366)
            newUserNameHideColumnCheckBox = __BuildControlUserNameHideColumnCheckBox()
            parser.AddParsedSubObject(newUserNameHideColumnCheckBox)
            literal367 = __BuildControl__control367()
            parser.AddParsedSubObject(literal367)
            ' Description row, the third standard row, with the same three-checkbox shape.
            ' literal367 comes before it and literal370 after it.
            newDescriptionCheckBox = __BuildControlDescriptionCheckBox()
            parser.AddParsedSubObject(newDescriptionCheckBox)
            literal368 = __BuildControl__control368()
            parser.AddParsedSubObject(literal368)
            newDescriptionRequiredCheckBox = __BuildControlDescriptionRequiredCheckBox()
            parser.AddParsedSubObject(newDescriptionRequiredCheckBox)
            literal369 = __BuildControl__control369()
            parser.AddParsedSubObject(literal369)
            newDescriptionHideColumnCheckBox = __BuildControlDescriptionHideColumnCheckBox()
            parser.AddParsedSubObject(newDescriptionHideColumnCheckBox)
            literal370 = __BuildControl__control370()
            parser.AddParsedSubObject(literal370)
            ' AccountType row, the fourth standard row. Its three checkboxes are attached in the
            ' same order as the Title row's.
            newAccountTypeCheckBox = __BuildControlAccountTypeCheckBox()
            parser.AddParsedSubObject(newAccountTypeCheckBox)
            literal371 = __BuildControl__control371()
            parser.AddParsedSubObject(literal371)
            newAccountTypeRequiredCheckBox = __BuildControlAccountTypeRequiredCheckBox()
            parser.AddParsedSubObject(newAccountTypeRequiredCheckBox)
            literal372 = __BuildControl__control372()
            parser.AddParsedSubObject(literal372)
            newAccountTypeHideColumnCheckBox = __BuildControlAccountTypeHideColumnCheckBox()
            parser.AddParsedSubObject(newAccountTypeHideColumnCheckBox)
            literal373 = __BuildControl__control373()
            parser.AddParsedSubObject(literal373)
            ' URL row, the fifth standard row. Like the others it has no Encrypt checkbox, even
            ' though the custom rows below each have one.
            newURLCheckBox = __BuildControlURLCheckBox()
            parser.AddParsedSubObject(newURLCheckBox)
            literal374 = __BuildControl__control374()
            parser.AddParsedSubObject(literal374)
            newURLRequiredCheckBox = __BuildControlURLRequiredCheckBox()
            parser.AddParsedSubObject(newURLRequiredCheckBox)
            literal375 = __BuildControl__control375()
            parser.AddParsedSubObject(literal375)
            newURLHideColumnCheckBox = __BuildControlURLHideColumnCheckBox()
            parser.AddParsedSubObject(newURLHideColumnCheckBox)
            literal376 = __BuildControl__control376()
            parser.AddParsedSubObject(literal376)
            ' Password row, the sixth standard row. Despite the similar name, it is not connected
            ' in this method to the PasswordFieldNSettings containers in the custom rows; those
            ' are separate controls in separate rows.
            newPasswordCheckBox = __BuildControlPasswordCheckBox()
            parser.AddParsedSubObject(newPasswordCheckBox)
            literal377 = __BuildControl__control377()
            parser.AddParsedSubObject(literal377)
            newPasswordRequiredCheckBox = __BuildControlPasswordRequiredCheckBox()
            parser.AddParsedSubObject(newPasswordRequiredCheckBox)
            literal378 = __BuildControl__control378()
            parser.AddParsedSubObject(literal378)
            newPasswordHideColumnCheckBox = __BuildControlPasswordHideColumnCheckBox()
            parser.AddParsedSubObject(newPasswordHideColumnCheckBox)
            literal379 = __BuildControl__control379()
            parser.AddParsedSubObject(literal379)
            ' PasswordStrength row, the seventh standard row, with the same plain, Required and
            ' HideColumn checkboxes.
            newPasswordStrengthCheckBox = __BuildControlPasswordStrengthCheckBox()
            parser.AddParsedSubObject(newPasswordStrengthCheckBox)
            literal380 = __BuildControl__control380()
            parser.AddParsedSubObject(literal380)
            newPasswordStrengthRequiredCheckBox = __BuildControlPasswordStrengthRequiredCheckBox()
            parser.AddParsedSubObject(newPasswordStrengthRequiredCheckBox)
            literal381 = __BuildControl__control381()
            parser.AddParsedSubObject(literal381)
            newPasswordStrengthHideColumnCheckBox = __BuildControlPasswordStrengthHideColumnCheckBox()
            parser.AddParsedSubObject(newPasswordStrengthHideColumnCheckBox)
            literal382 = __BuildControl__control382()
            parser.AddParsedSubObject(literal382)
            ' ExpiryDate row, the eighth standard row. Only checkboxes are added here; no date
            ' picker is part of this row in this method.
            newExpiryDateCheckBox = __BuildControlExpiryDateCheckBox()
            parser.AddParsedSubObject(newExpiryDateCheckBox)
            literal383 = __BuildControl__control383()
            parser.AddParsedSubObject(literal383)
            newExpiryDateRequiredCheckBox = __BuildControlExpiryDateRequiredCheckBox()
            parser.AddParsedSubObject(newExpiryDateRequiredCheckBox)
            literal384 = __BuildControl__control384()
            parser.AddParsedSubObject(literal384)
            newExpiryDateHideColumnCheckBox = __BuildControlExpiryDateHideColumnCheckBox()
            parser.AddParsedSubObject(newExpiryDateHideColumnCheckBox)
            literal385 = __BuildControl__control385()
            parser.AddParsedSubObject(literal385)
            ' Notes row, the ninth and last standard row. After its HideColumn checkbox and
            ' literal388, the sequence switches to Image18 and then to the custom-field rows.
            newNotesCheckBox = __BuildControlNotesCheckBox()
            parser.AddParsedSubObject(newNotesCheckBox)
            literal386 = __BuildControl__control386()
            parser.AddParsedSubObject(literal386)
            newNotesRequiredCheckBox = __BuildControlNotesRequiredCheckBox()
            parser.AddParsedSubObject(newNotesRequiredCheckBox)
            literal387 = __BuildControl__control387()
            parser.AddParsedSubObject(literal387)
            newNotesHideColumnCheckBox = __BuildControlNotesHideColumnCheckBox()
            parser.AddParsedSubObject(newNotesHideColumnCheckBox)
            ' literal388 closes the Notes row and sits directly before Image18. Inserting a new
            ' standard row belongs after this literal and before Image18, keeping the
            ' literal-between-controls pattern intact.
            literal388 = __BuildControl__control388()
            parser.AddParsedSubObject(literal388)
            newImage18 = __BuildControlImage18()
            parser.AddParsedSubObject(newImage18)
            literal389 = __BuildControl__control389()
            parser.AddParsedSubObject(literal389)
            ' Custom field 1 starts here and sets the ten-control pattern used by all ten custom
            ' rows: checkbox, Label, Textbox, Required checkbox, Encrypt checkbox, HideColumn
            ' checkbox, type combo, and the Password, Select and Radio settings containers, with a
            ' literal after each. That gives 20 children per row, so the ten rows account for 200
            ' of the page view's 259 children.
            newGenericField1CheckBox = __BuildControlGenericField1CheckBox()
            parser.AddParsedSubObject(newGenericField1CheckBox)
            literal390 = __BuildControl__control390()
            parser.AddParsedSubObject(literal390)
            ' The Label and Textbox pair sits between the row's first checkbox and its Required
            ' checkbox. The label is a server Label, not an HTML label element, so it is not tied
            ' to the text box by this method.
            newGenericField1Label = __BuildControlGenericField1Label()
            parser.AddParsedSubObject(newGenericField1Label)
            literal391 = __BuildControl__control391()
            parser.AddParsedSubObject(literal391)
            newGenericField1Textbox = __BuildControlGenericField1Textbox()
            parser.AddParsedSubObject(newGenericField1Textbox)
            literal392 = __BuildControl__control392()
            parser.AddParsedSubObject(literal392)
            ' The Required, Encrypt and HideColumn checkboxes come in that order in every custom
            ' row. Encrypt appears only in these ten rows, never in the nine standard rows above.
            newGenericField1RequiredCheckBox = __BuildControlGenericField1RequiredCheckBox()
            parser.AddParsedSubObject(newGenericField1RequiredCheckBox)
            literal393 = __BuildControl__control393()
            parser.AddParsedSubObject(literal393)
            newGenericField1EncryptCheckBox = __BuildControlGenericField1EncryptCheckBox()
            parser.AddParsedSubObject(newGenericField1EncryptCheckBox)
            literal394 = __BuildControl__control394()
            parser.AddParsedSubObject(literal394)
            newGenericField1HideColumnCheckBox = __BuildControlGenericField1HideColumnCheckBox()
            parser.AddParsedSubObject(newGenericField1HideColumnCheckBox)
            literal395 = __BuildControl__control395()
            parser.AddParsedSubObject(literal395)
            ' The type combo for field 1 is attached after the three option checkboxes and before
            ' the three settings containers.
            newGenField1FieldType = __BuildControlGenField1FieldType()
            parser.AddParsedSubObject(newGenField1FieldType)
            literal404 = __BuildControl__control404()
            parser.AddParsedSubObject(literal404)
            ' All three settings containers for field 1 are built and attached unconditionally.
            ' Nothing in this method chooses among them according to the combo's value, so all
            ' three are present in the control tree on every build.
            newPasswordField1Settings = __BuildControlPasswordField1Settings()
            parser.AddParsedSubObject(newPasswordField1Settings)
            literal414 = __BuildControl__control414()
            parser.AddParsedSubObject(literal414)
            newSelectField1Settings = __BuildControlSelectField1Settings()
            parser.AddParsedSubObject(newSelectField1Settings)
            literal417 = __BuildControl__control417()
            parser.AddParsedSubObject(literal417)
            newRadioField1Settings = __BuildControlRadioField1Settings()
            parser.AddParsedSubObject(newRadioField1Settings)
            literal420 = __BuildControl__control420()
            parser.AddParsedSubObject(literal420)
            ' Custom field 2 repeats the ten-control pattern of field 1. Its first child follows
            ' literal420, which closes field 1's Radio settings container.
            newGenericField2CheckBox = __BuildControlGenericField2CheckBox()
            parser.AddParsedSubObject(newGenericField2CheckBox)
            literal421 = __BuildControl__control421()
            parser.AddParsedSubObject(literal421)
            newGenericField2Label = __BuildControlGenericField2Label()
            parser.AddParsedSubObject(newGenericField2Label)
            literal422 = __BuildControl__control422()
            parser.AddParsedSubObject(literal422)
            newGenericField2Textbox = __BuildControlGenericField2Textbox()
            parser.AddParsedSubObject(newGenericField2Textbox)
            literal423 = __BuildControl__control423()
            parser.AddParsedSubObject(literal423)
            newGenericField2RequiredCheckBox = __BuildControlGenericField2RequiredCheckBox()
            parser.AddParsedSubObject(newGenericField2RequiredCheckBox)
            literal424 = __BuildControl__control424()
            parser.AddParsedSubObject(literal424)
            newGenericField2EncryptCheckBox = __BuildControlGenericField2EncryptCheckBox()
            parser.AddParsedSubObject(newGenericField2EncryptCheckBox)
            literal425 = __BuildControl__control425()
            parser.AddParsedSubObject(literal425)
            newGenericField2HideColumnCheckBox = __BuildControlGenericField2HideColumnCheckBox()
            parser.AddParsedSubObject(newGenericField2HideColumnCheckBox)
            literal426 = __BuildControl__control426()
            parser.AddParsedSubObject(literal426)
            ' Field 2's combo, again built by a GenField-prefixed builder, sits between literal426
            ' and literal435.
            newGenField2FieldType = __BuildControlGenField2FieldType()
            parser.AddParsedSubObject(newGenField2FieldType)
            literal435 = __BuildControl__control435()
            parser.AddParsedSubObject(literal435)
            newPasswordField2Settings = __BuildControlPasswordField2Settings()
            parser.AddParsedSubObject(newPasswordField2Settings)
            literal445 = __BuildControl__control445()
            parser.AddParsedSubObject(literal445)
            newSelectField2Settings = __BuildControlSelectField2Settings()
            parser.AddParsedSubObject(newSelectField2Settings)
            literal448 = __BuildControl__control448()
            parser.AddParsedSubObject(literal448)
            newRadioField2Settings = __BuildControlRadioField2Settings()
            parser.AddParsedSubObject(newRadioField2Settings)
            literal451 = __BuildControl__control451()
            parser.AddParsedSubObject(literal451)
            ' Custom field 3 starts after literal451 and follows the same checkbox, Label,
            ' Textbox, three option checkboxes, combo and three containers sequence.
            newGenericField3CheckBox = __BuildControlGenericField3CheckBox()
            parser.AddParsedSubObject(newGenericField3CheckBox)
            literal452 = __BuildControl__control452()
            parser.AddParsedSubObject(literal452)
            newGenericField3Label = __BuildControlGenericField3Label()
            parser.AddParsedSubObject(newGenericField3Label)
            literal453 = __BuildControl__control453()
            parser.AddParsedSubObject(literal453)
            newGenericField3Textbox = __BuildControlGenericField3Textbox()
            parser.AddParsedSubObject(newGenericField3Textbox)
            literal454 = __BuildControl__control454()
            parser.AddParsedSubObject(literal454)
            newGenericField3RequiredCheckBox = __BuildControlGenericField3RequiredCheckBox()
            parser.AddParsedSubObject(newGenericField3RequiredCheckBox)
            literal455 = __BuildControl__control455()
            parser.AddParsedSubObject(literal455)
            newGenericField3EncryptCheckBox = __BuildControlGenericField3EncryptCheckBox()
            parser.AddParsedSubObject(newGenericField3EncryptCheckBox)
            literal456 = __BuildControl__control456()
            parser.AddParsedSubObject(literal456)
            newGenericField3HideColumnCheckBox = __BuildControlGenericField3HideColumnCheckBox()
            parser.AddParsedSubObject(newGenericField3HideColumnCheckBox)
            literal457 = __BuildControl__control457()
            parser.AddParsedSubObject(literal457)
            newGenField3FieldType = __BuildControlGenField3FieldType()
            parser.AddParsedSubObject(newGenField3FieldType)
            literal466 = __BuildControl__control466()
            parser.AddParsedSubObject(literal466)
            ' Field 3's Password, Select and Radio containers are attached one after another,
            ' separated only by literal476 and literal479.
            newPasswordField3Settings = __BuildControlPasswordField3Settings()
            parser.AddParsedSubObject(newPasswordField3Settings)
            literal476 = __BuildControl__control476()
            parser.AddParsedSubObject(literal476)
            newSelectField3Settings = __BuildControlSelectField3Settings()
            parser.AddParsedSubObject(newSelectField3Settings)
            literal479 = __BuildControl__control479()
            parser.AddParsedSubObject(literal479)
            newRadioField3Settings = __BuildControlRadioField3Settings()
            parser.AddParsedSubObject(newRadioField3Settings)
            literal482 = __BuildControl__control482()
            parser.AddParsedSubObject(literal482)
            ' Custom field 4 starts after literal482 and has the same ten controls in the same
            ' order as the rows before it.
            newGenericField4CheckBox = __BuildControlGenericField4CheckBox()
            parser.AddParsedSubObject(newGenericField4CheckBox)
            literal483 = __BuildControl__control483()
            parser.AddParsedSubObject(literal483)
            newGenericField4Label = __BuildControlGenericField4Label()
            parser.AddParsedSubObject(newGenericField4Label)
            literal484 = __BuildControl__control484()
            parser.AddParsedSubObject(literal484)
            newGenericField4Textbox = __BuildControlGenericField4Textbox()
            parser.AddParsedSubObject(newGenericField4Textbox)
            literal485 = __BuildControl__control485()
            parser.AddParsedSubObject(literal485)
            newGenericField4RequiredCheckBox = __BuildControlGenericField4RequiredCheckBox()
            parser.AddParsedSubObject(newGenericField4RequiredCheckBox)
            literal486 = __BuildControl__control486()
            parser.AddParsedSubObject(literal486)
            newGenericField4EncryptCheckBox = __BuildControlGenericField4EncryptCheckBox()
            parser.AddParsedSubObject(newGenericField4EncryptCheckBox)
            literal487 = __BuildControl__control487()
            parser.AddParsedSubObject(literal487)
            newGenericField4HideColumnCheckBox = __BuildControlGenericField4HideColumnCheckBox()
            parser.AddParsedSubObject(newGenericField4HideColumnCheckBox)
            literal488 = __BuildControl__control488()
            parser.AddParsedSubObject(literal488)
            newGenField4FieldType = __BuildControlGenField4FieldType()
            parser.AddParsedSubObject(newGenField4FieldType)
            literal497 = __BuildControl__control497()
            parser.AddParsedSubObject(literal497)
            newPasswordField4Settings = __BuildControlPasswordField4Settings()
            parser.AddParsedSubObject(newPasswordField4Settings)
            literal507 = __BuildControl__control507()
            parser.AddParsedSubObject(literal507)
            newSelectField4Settings = __BuildControlSelectField4Settings()
            parser.AddParsedSubObject(newSelectField4Settings)
            literal510 = __BuildControl__control510()
            parser.AddParsedSubObject(literal510)
            newRadioField4Settings = __BuildControlRadioField4Settings()
            parser.AddParsedSubObject(newRadioField4Settings)
            literal513 = __BuildControl__control513()
            parser.AddParsedSubObject(literal513)
            ' Custom field 5, the middle row of the ten, starts after literal513 with the same
            ' ten-control sequence.
            newGenericField5CheckBox = __BuildControlGenericField5CheckBox()
            parser.AddParsedSubObject(newGenericField5CheckBox)
            literal514 = __BuildControl__control514()
            parser.AddParsedSubObject(literal514)
            newGenericField5Label = __BuildControlGenericField5Label()
            parser.AddParsedSubObject(newGenericField5Label)
            literal515 = __BuildControl__control515()
            parser.AddParsedSubObject(literal515)
            newGenericField5Textbox = __BuildControlGenericField5Textbox()
            parser.AddParsedSubObject(newGenericField5Textbox)
            literal516 = __BuildControl__control516()
            parser.AddParsedSubObject(literal516)
            newGenericField5RequiredCheckBox = __BuildControlGenericField5RequiredCheckBox()
            parser.AddParsedSubObject(newGenericField5RequiredCheckBox)
            literal517 = __BuildControl__control517()
            parser.AddParsedSubObject(literal517)
            newGenericField5EncryptCheckBox = __BuildControlGenericField5EncryptCheckBox()
            parser.AddParsedSubObject(newGenericField5EncryptCheckBox)
            literal518 = __BuildControl__control518()
            parser.AddParsedSubObject(literal518)
            newGenericField5HideColumnCheckBox = __BuildControlGenericField5HideColumnCheckBox()
            parser.AddParsedSubObject(newGenericField5HideColumnCheckBox)
            literal519 = __BuildControl__control519()
            parser.AddParsedSubObject(literal519)
            newGenField5FieldType = __BuildControlGenField5FieldType()
            parser.AddParsedSubObject(newGenField5FieldType)
            literal528 = __BuildControl__control528()
            parser.AddParsedSubObject(literal528)
            newPasswordField5Settings = __BuildControlPasswordField5Settings()
            parser.AddParsedSubObject(newPasswordField5Settings)
            literal538 = __BuildControl__control538()
            parser.AddParsedSubObject(literal538)
            newSelectField5Settings = __BuildControlSelectField5Settings()
            parser.AddParsedSubObject(newSelectField5Settings)
            literal541 = __BuildControl__control541()
            parser.AddParsedSubObject(literal541)
            newRadioField5Settings = __BuildControlRadioField5Settings()
            parser.AddParsedSubObject(newRadioField5Settings)
            literal544 = __BuildControl__control544()
            parser.AddParsedSubObject(literal544)
            ' Custom field 6 starts after literal544. Its Required, Encrypt and HideColumn
            ' checkboxes keep the same relative order as in every other custom row.
            newGenericField6CheckBox = __BuildControlGenericField6CheckBox()
            parser.AddParsedSubObject(newGenericField6CheckBox)
            literal545 = __BuildControl__control545()
            parser.AddParsedSubObject(literal545)
            newGenericField6Label = __BuildControlGenericField6Label()
            parser.AddParsedSubObject(newGenericField6Label)
            literal546 = __BuildControl__control546()
            parser.AddParsedSubObject(literal546)
            newGenericField6Textbox = __BuildControlGenericField6Textbox()
            parser.AddParsedSubObject(newGenericField6Textbox)
            literal547 = __BuildControl__control547()
            parser.AddParsedSubObject(literal547)
            newGenericField6RequiredCheckBox = __BuildControlGenericField6RequiredCheckBox()
            parser.AddParsedSubObject(newGenericField6RequiredCheckBox)
            literal548 = __BuildControl__control548()
            parser.AddParsedSubObject(literal548)
            newGenericField6EncryptCheckBox = __BuildControlGenericField6EncryptCheckBox()
            parser.AddParsedSubObject(newGenericField6EncryptCheckBox)
            literal549 = __BuildControl__control549()
            parser.AddParsedSubObject(literal549)
            newGenericField6HideColumnCheckBox = __BuildControlGenericField6HideColumnCheckBox()
            parser.AddParsedSubObject(newGenericField6HideColumnCheckBox)
            literal550 = __BuildControl__control550()
            parser.AddParsedSubObject(literal550)
            newGenField6FieldType = __BuildControlGenField6FieldType()
            parser.AddParsedSubObject(newGenField6FieldType)
            literal559 = __BuildControl__control559()
            parser.AddParsedSubObject(literal559)
            newPasswordField6Settings = __BuildControlPasswordField6Settings()
            parser.AddParsedSubObject(newPasswordField6Settings)
            literal569 = __BuildControl__control569()
            parser.AddParsedSubObject(literal569)
            newSelectField6Settings = __BuildControlSelectField6Settings()
            parser.AddParsedSubObject(newSelectField6Settings)
            literal572 = __BuildControl__control572()
            parser.AddParsedSubObject(literal572)
            newRadioField6Settings = __BuildControlRadioField6Settings()
            parser.AddParsedSubObject(newRadioField6Settings)
            literal575 = __BuildControl__control575()
            parser.AddParsedSubObject(literal575)
            ' Custom field 7 starts after literal575 and repeats the pattern unchanged.
            newGenericField7CheckBox = __BuildControlGenericField7CheckBox()
            parser.AddParsedSubObject(newGenericField7CheckBox)
            literal576 = __BuildControl__control576()
            parser.AddParsedSubObject(literal576)
            newGenericField7Label = __BuildControlGenericField7Label()
            parser.AddParsedSubObject(newGenericField7Label)
            literal577 = __BuildControl__control577()
            parser.AddParsedSubObject(literal577)
            newGenericField7Textbox = __BuildControlGenericField7Textbox()
            parser.AddParsedSubObject(newGenericField7Textbox)
            literal578 = __BuildControl__control578()
            parser.AddParsedSubObject(literal578)
            newGenericField7RequiredCheckBox = __BuildControlGenericField7RequiredCheckBox()
            parser.AddParsedSubObject(newGenericField7RequiredCheckBox)
            literal579 = __BuildControl__control579()
            parser.AddParsedSubObject(literal579)
            newGenericField7EncryptCheckBox = __BuildControlGenericField7EncryptCheckBox()
            parser.AddParsedSubObject(newGenericField7EncryptCheckBox)
            literal580 = __BuildControl__control580()
            parser.AddParsedSubObject(literal580)
            newGenericField7HideColumnCheckBox = __BuildControlGenericField7HideColumnCheckBox()
            parser.AddParsedSubObject(newGenericField7HideColumnCheckBox)
            literal581 = __BuildControl__control581()
            parser.AddParsedSubObject(literal581)
            newGenField7FieldType = __BuildControlGenField7FieldType()
            parser.AddParsedSubObject(newGenField7FieldType)
            literal590 = __BuildControl__control590()
            parser.AddParsedSubObject(literal590)
            newPasswordField7Settings = __BuildControlPasswordField7Settings()
            parser.AddParsedSubObject(newPasswordField7Settings)
            literal600 = __BuildControl__control600()
            parser.AddParsedSubObject(literal600)
            newSelectField7Settings = __BuildControlSelectField7Settings()
            parser.AddParsedSubObject(newSelectField7Settings)
            literal603 = __BuildControl__control603()
            parser.AddParsedSubObject(literal603)
            newRadioField7Settings = __BuildControlRadioField7Settings()
            parser.AddParsedSubObject(newRadioField7Settings)
            literal606 = __BuildControl__control606()
            parser.AddParsedSubObject(literal606)
            ' Custom field 8 starts after literal606. Its combo and three containers follow its
            ' HideColumn checkbox exactly as in field 1.
            newGenericField8CheckBox = __BuildControlGenericField8CheckBox()
            parser.AddParsedSubObject(newGenericField8CheckBox)
            literal607 = __BuildControl__control607()
            parser.AddParsedSubObject(literal607)
            newGenericField8Label = __BuildControlGenericField8Label()
            parser.AddParsedSubObject(newGenericField8Label)
            literal608 = __BuildControl__control608()
            parser.AddParsedSubObject(literal608)
            newGenericField8Textbox = __BuildControlGenericField8Textbox()
            parser.AddParsedSubObject(newGenericField8Textbox)
            literal609 = __BuildControl__control609()
            parser.AddParsedSubObject(literal609)
            newGenericField8RequiredCheckBox = __BuildControlGenericField8RequiredCheckBox()
            parser.AddParsedSubObject(newGenericField8RequiredCheckBox)
            literal610 = __BuildControl__control610()
            parser.AddParsedSubObject(literal610)
            newGenericField8EncryptCheckBox = __BuildControlGenericField8EncryptCheckBox()
            parser.AddParsedSubObject(newGenericField8EncryptCheckBox)
            literal611 = __BuildControl__control611()
            parser.AddParsedSubObject(literal611)
            newGenericField8HideColumnCheckBox = __BuildControlGenericField8HideColumnCheckBox()
            parser.AddParsedSubObject(newGenericField8HideColumnCheckBox)
            literal612 = __BuildControl__control612()
            parser.AddParsedSubObject(literal612)
            newGenField8FieldType = __BuildControlGenField8FieldType()
            parser.AddParsedSubObject(newGenField8FieldType)
            literal621 = __BuildControl__control621()
            parser.AddParsedSubObject(literal621)
            newPasswordField8Settings = __BuildControlPasswordField8Settings()
            parser.AddParsedSubObject(newPasswordField8Settings)
            literal631 = __BuildControl__control631()
            parser.AddParsedSubObject(literal631)
            newSelectField8Settings = __BuildControlSelectField8Settings()
            parser.AddParsedSubObject(newSelectField8Settings)
            literal634 = __BuildControl__control634()
            parser.AddParsedSubObject(literal634)
            newRadioField8Settings = __BuildControlRadioField8Settings()
            parser.AddParsedSubObject(newRadioField8Settings)
            literal637 = __BuildControl__control637()
            parser.AddParsedSubObject(literal637)
            ' Custom field 9 starts after literal637 with the same ten controls.
            newGenericField9CheckBox = __BuildControlGenericField9CheckBox()
            parser.AddParsedSubObject(newGenericField9CheckBox)
            literal638 = __BuildControl__control638()
            parser.AddParsedSubObject(literal638)
            newGenericField9Label = __BuildControlGenericField9Label()
            parser.AddParsedSubObject(newGenericField9Label)
            literal639 = __BuildControl__control639()
            parser.AddParsedSubObject(literal639)
            newGenericField9Textbox = __BuildControlGenericField9Textbox()
            parser.AddParsedSubObject(newGenericField9Textbox)
            literal640 = __BuildControl__control640()
            parser.AddParsedSubObject(literal640)
            newGenericField9RequiredCheckBox = __BuildControlGenericField9RequiredCheckBox()
            parser.AddParsedSubObject(newGenericField9RequiredCheckBox)
            literal641 = __BuildControl__control641()
            parser.AddParsedSubObject(literal641)
            newGenericField9EncryptCheckBox = __BuildControlGenericField9EncryptCheckBox()
            parser.AddParsedSubObject(newGenericField9EncryptCheckBox)
            literal642 = __BuildControl__control642()
            parser.AddParsedSubObject(literal642)
            newGenericField9HideColumnCheckBox = __BuildControlGenericField9HideColumnCheckBox()
            parser.AddParsedSubObject(newGenericField9HideColumnCheckBox)
            literal643 = __BuildControl__control643()
            parser.AddParsedSubObject(literal643)
            newGenField9FieldType = __BuildControlGenField9FieldType()
            parser.AddParsedSubObject(newGenField9FieldType)
            literal652 = __BuildControl__control652()
            parser.AddParsedSubObject(literal652)
            newPasswordField9Settings = __BuildControlPasswordField9Settings()
            parser.AddParsedSubObject(newPasswordField9Settings)
            literal662 = __BuildControl__control662()
            parser.AddParsedSubObject(literal662)
            newSelectField9Settings = __BuildControlSelectField9Settings()
            parser.AddParsedSubObject(newSelectField9Settings)
            literal665 = __BuildControl__control665()
            parser.AddParsedSubObject(literal665)
            newRadioField9Settings = __BuildControlRadioField9Settings()
            parser.AddParsedSubObject(newRadioField9Settings)
            literal668 = __BuildControl__control668()
            parser.AddParsedSubObject(literal668)
            ' Custom field 10, the last custom row, starts after literal668. Adding an eleventh
            ' row would mean inserting its 20 build-and-add pairs after literal699, not before it,
            ' so this row keeps its closing literal.
            newGenericField10CheckBox = __BuildControlGenericField10CheckBox()
            parser.AddParsedSubObject(newGenericField10CheckBox)
            literal669 = __BuildControl__control669()
            parser.AddParsedSubObject(literal669)
            newGenericField10Label = __BuildControlGenericField10Label()
            parser.AddParsedSubObject(newGenericField10Label)
            literal670 = __BuildControl__control670()
            parser.AddParsedSubObject(literal670)
            newGenericField10Textbox = __BuildControlGenericField10Textbox()
            parser.AddParsedSubObject(newGenericField10Textbox)
            literal671 = __BuildControl__control671()
            parser.AddParsedSubObject(literal671)
            newGenericField10RequiredCheckBox = __BuildControlGenericField10RequiredCheckBox()
            parser.AddParsedSubObject(newGenericField10RequiredCheckBox)
            literal672 = __BuildControl__control672()
            parser.AddParsedSubObject(literal672)
            newGenericField10EncryptCheckBox = __BuildControlGenericField10EncryptCheckBox()
            parser.AddParsedSubObject(newGenericField10EncryptCheckBox)
            literal673 = __BuildControl__control673()
            parser.AddParsedSubObject(literal673)
            newGenericField10HideColumnCheckBox = __BuildControlGenericField10HideColumnCheckBox()
            parser.AddParsedSubObject(newGenericField10HideColumnCheckBox)
            literal674 = __BuildControl__control674()
            parser.AddParsedSubObject(literal674)
            newGenField10FieldType = __BuildControlGenField10FieldType()
            parser.AddParsedSubObject(newGenField10FieldType)
            literal683 = __BuildControl__control683()
            parser.AddParsedSubObject(literal683)
            newPasswordField10Settings = __BuildControlPasswordField10Settings()
            parser.AddParsedSubObject(newPasswordField10Settings)
            literal693 = __BuildControl__control693()
            parser.AddParsedSubObject(literal693)
            newSelectField10Settings = __BuildControlSelectField10Settings()
            parser.AddParsedSubObject(newSelectField10Settings)
            literal696 = __BuildControl__control696()
            parser.AddParsedSubObject(literal696)
            ' Field 10's Radio settings container is the last non-literal control attached to the
            ' page view.
            newRadioField10Settings = __BuildControlRadioField10Settings()
            parser.AddParsedSubObject(newRadioField10Settings)
            ' literal699 is the final child, closing the content after the last custom row. With
            ' it, the count reaches 259 children: 2 literals and the hint image at the top, 54 for
            ' the standard rows, Image18 and literal389, then 200 for the custom rows.
            literal699 = __BuildControl__control699()
            parser.AddParsedSubObject(literal699)
            ' In Visual Basic, the number in New Object(4) is the upper bound, not the length. The
            ' array therefore has five slots, indexed 0 through 4, and each is filled below.
            Dim traceData As Object() = New Object(4) {}
            ' Slot 0 holds the page view itself. By this point every child has been attached, so
            ' the reference passed is the fully populated control.
            traceData(0) = pageView
            ' Slot 1 is explicitly Nothing. Object arrays start with Nothing in every slot, so
            ' this line only makes the value visible.
            traceData(1) = Nothing
            ' Slots 2 and 3 hold two integer values that are passed on exactly as written. Slot 4
            ' holds False.
            traceData(2) = 95039
            traceData(3) = 69587
            traceData(4) = False
            ' The array is handed to __PageInspector_SetTraceData on this page after the last
            ' child is attached. Moving the call earlier would pass a page view with fewer
            ' children.
            Me.__PageInspector_SetTraceData(traceData)
            ' The caller gets the same instance already stored in CustomizeFieldsPage, so the
            ' caller and the field refer to one object. It is never Nothing, because it comes from
            ' the New at the top of the method; a failure in any builder throws before this line is
            ' reached, though CustomizeFieldsPage will already point at the partly filled page view.
            Return pageView
        End Function

    End Class
End Namespace
