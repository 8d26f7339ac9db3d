' The builders that __BuildControlCustomizeFieldsPage calls: one per control, each giving the
' control its ID, and one per literal, the markup that lays the tab out as table rows.
Namespace ASP
    Partial Public Class passwords_templates_edit_aspx

        ''' <summary>
        ''' Shared factory behind most builders here. It makes any control type that has a public
        ''' parameterless constructor, stamps the given ID on it and returns it without adding it to
        ''' any parent, so the caller decides where the control goes. For example, NewControl(Of
        ''' CheckBox)("TitleCheckBox") yields an unchecked CheckBox with ID "TitleCheckBox" and no
        ''' parent. DebuggerNonUserCode, here and on every builder, lets the debugger step over
        ''' these methods when only user code is debugged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function NewControl(Of T As {Control, New})(ByVal id As String) As T
            ' New T() compiles only because of the New constraint, and the Control constraint is
            ' what exposes the ID property on T without a cast.
            Dim control As T = New T()
            ' The ID is set before the control joins any tree, so ASP.NET never gives it an
            ' automatic one. Posted values and view state are matched to controls by their ID
            ' path, so renaming an ID here stops that control's posted state from reaching it. Two
            ' controls with one ID in the same naming container break lookup by ID.
            control.ID = id
            Return control
        End Function

        ''' <summary>
        ''' Builds the type picker for one custom-field row. Each call creates a new combo and a new
        ''' name array, so the ten rows never share an item list.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function NewFieldTypeCombo(ByVal id As String) As Telerik.Web.UI.RadComboBox
            ' Going through NewControl gives the combo its ID the same way as the other controls.
            Dim combo As Telerik.Web.UI.RadComboBox = NewControl(Of Telerik.Web.UI.RadComboBox)(id)
            ' Names are added in array order, so index 0 is Text, 1 Password, 2 Select and 3
            ' Radio. Any code that reads or sets the selection by index depends on this order, and
            ' inserting a name in the middle shifts every later index.
            For Each fieldType As String In New String() {"Text", "Password", "Select", "Radio"}
                combo.Items.Add(fieldType)
            Next
            ' The combo comes back already holding all four items, because nothing else in this
            ' file adds items to it.
            Return combo
        End Function

        ''' <summary>
        ''' Builds the settings containers. It skips NewControl on purpose: the parameterless
        ''' HtmlGenericControl constructor gives a span tag, while passing "div" here makes the
        ''' container render as a div element.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function NewSettings(ByVal id As String) As HtmlGenericControl
            Dim container As HtmlGenericControl = New HtmlGenericControl("div")
            ' The same ID rules as in NewControl apply. Thirty containers come from this method,
            ' one per kind (Password, Select, Radio) for each of the ten custom fields, and their
            ' IDs differ only in that kind prefix and the field number.
            container.ID = id
            Return container
        End Function

        ''' <summary>
        ''' An Image that has only its ID set. ImageUrl and alternate text stay at their defaults in
        ''' this builder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHintImage() As Image
            Return NewControl(Of Image)("HintImage")
        End Function

        ''' <summary>
        ''' Opens a paragraph that only __control361 closes. Any control added between the two
        ''' renders inside the paragraph, ahead of the hint text, which starts with a space so it
        ''' does not run into that control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control360() As LiteralControl
            Return New LiteralControl("<p>")
        End Function

        ''' <summary>
        ''' In one string this closes the paragraph, writes the fixed-field table's header row
        ''' (Field, Show, Required, Hide column) and starts the Title row. The closing td is
        ''' deliberately left open, so the next control added lands in the Show cell. LiteralControl
        ''' writes its text without HTML encoding, so every tag here reaches the browser as markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control361() As LiteralControl
            Return New LiteralControl(" Tick the fields that entries made from this template show.</p><table><tr><th>Field</th><th>Show</th><th>Required</th><th>Hide column</th></tr><tr><td>Title</td><td>")
        End Function

        ''' <summary>
        ''' Each fixed field gets three checkboxes, for the Show, Required and Hide column columns.
        ''' A new CheckBox starts with Checked False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTitleCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("TitleCheckBox")
        End Function

        ''' <summary>
        ''' The Required checkbox of the Title row. Its ID is the Show checkbox's ID with "Required"
        ''' inserted before "CheckBox", the pattern every fixed row follows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTitleRequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("TitleRequiredCheckBox")
        End Function

        ''' <summary>
        ''' The third Title checkbox, for the Hide column column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTitleHideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("TitleHideColumnCheckBox")
        End Function

        ''' <summary>
        ''' Each "&lt;/td&gt;&lt;td&gt;" closes one cell and opens the next. The Title row gets two
        ''' of them, and with the cell left open by __control361 that makes three cells after the
        ''' label: one for each checkbox and one for each header after Field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control362() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' The second Title separator. Dropping one would leave only two cells, so the third
        ''' checkbox would share a cell and the row would come up one column short of the header.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control363() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Closes the Title row's last cell and the row itself, then starts the User Name row: a
        ''' label cell, then an open cell for the next control. Every later fixed row repeats this
        ''' shape: a row-start literal ending in an open td, two separators, then the next row-start
        ''' literal closing the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control364() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>User Name</td><td>")
        End Function

        ''' <summary>
        ''' The User Name checkboxes follow the Title pattern: Show, Required, then Hide column,
        ''' each with a fixed ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserNameCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("UserNameCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserNameRequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("UserNameRequiredCheckBox")
        End Function

        ''' <summary>
        ''' Hide column checkbox for User Name. Like every builder here, it returns a new instance
        ''' on each call, so calling it twice gives two controls with the same ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUserNameHideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("UserNameHideColumnCheckBox")
        End Function

        ''' <summary>
        ''' First User Name separator, between the Show cell and the Required cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control365() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Second User Name separator, opening the Hide column cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control366() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Ends the User Name row and opens the Description row at its Show cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control367() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Description</td><td>")
        End Function

        ''' <summary>
        ''' The three Description checkboxes (Show, Required, Hide column) sit between this row's
        ''' start and the next row-start literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescriptionCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("DescriptionCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescriptionRequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("DescriptionRequiredCheckBox")
        End Function

        ''' <summary>
        ''' Description's Hide column checkbox, the third control of its row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlDescriptionHideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("DescriptionHideColumnCheckBox")
        End Function

        ''' <summary>
        ''' Description's first cell separator. Like all of them, it carries no ID and takes no part
        ''' in postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control368() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Description's second separator. The three checkboxes and three cells match up one to
        ''' one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control369() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Closes Description and starts the Account Type row, whose label is plain text inside the
        ''' markup rather than a control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control370() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Account Type</td><td>")
        End Function

        ''' <summary>
        ''' Account Type's Show checkbox. Its label text lives only in __control370, so renaming the
        ''' field on screen means editing that string, not this ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAccountTypeCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("AccountTypeCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAccountTypeRequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("AccountTypeRequiredCheckBox")
        End Function

        ''' <summary>
        ''' Account Type's Hide column checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlAccountTypeHideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("AccountTypeHideColumnCheckBox")
        End Function

        ''' <summary>
        ''' Account Type's first separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control371() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Account Type's second separator, after which one cell is still open for the Hide column
        ''' checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control372() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Closes Account Type and starts the URL row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control373() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>URL</td><td>")
        End Function

        ''' <summary>
        ''' URL's Show checkbox; Required and Hide column follow with the same ID pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlURLCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("URLCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlURLRequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("URLRequiredCheckBox")
        End Function

        ''' <summary>
        ''' URL's Hide column checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlURLHideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("URLHideColumnCheckBox")
        End Function

        ''' <summary>
        ''' URL's first separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control374() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' URL's second separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control375() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Closes URL and starts the Password row. The row's label text and the PasswordCheckBox ID
        ''' are independent strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control376() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Password</td><td>")
        End Function

        ''' <summary>
        ''' Show checkbox for the Password row. Its ID shares the "Password" prefix with
        ''' PasswordStrengthCheckBox, so a lookup by prefix alone would match both rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("PasswordCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordRequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("PasswordRequiredCheckBox")
        End Function

        ''' <summary>
        ''' Password's Hide column checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordHideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("PasswordHideColumnCheckBox")
        End Function

        ''' <summary>
        ''' Password's first separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control377() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Password's second separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control378() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Closes Password and starts the Password Strength row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control379() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Password Strength</td><td>")
        End Function

        ''' <summary>
        ''' Password Strength's Show checkbox. Only its ID distinguishes this control from the
        ''' Password row's checkboxes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordStrengthCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("PasswordStrengthCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordStrengthRequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("PasswordStrengthRequiredCheckBox")
        End Function

        ''' <summary>
        ''' Password Strength's Hide column checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordStrengthHideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("PasswordStrengthHideColumnCheckBox")
        End Function

        ''' <summary>
        ''' Password Strength's first separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control380() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Password Strength's second separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control381() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Closes Password Strength and starts the Expiry Date row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control382() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Expiry Date</td><td>")
        End Function

        ''' <summary>
        ''' Expiry Date's Show checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDateCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("ExpiryDateCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDateRequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("ExpiryDateRequiredCheckBox")
        End Function

        ''' <summary>
        ''' Expiry Date's Hide column checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlExpiryDateHideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("ExpiryDateHideColumnCheckBox")
        End Function

        ''' <summary>
        ''' Expiry Date's first separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control383() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Expiry Date's second separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control384() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Closes Expiry Date and starts Notes, the last of the nine fixed rows, which have 27
        ''' checkboxes in all.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control385() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Notes</td><td>")
        End Function

        ''' <summary>
        ''' Notes' Show checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNotesCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("NotesCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNotesRequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("NotesRequiredCheckBox")
        End Function

        ''' <summary>
        ''' Notes' Hide column checkbox, the last control of the fixed table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlNotesHideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("NotesHideColumnCheckBox")
        End Function

        ''' <summary>
        ''' Notes' first separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control386() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Notes' second separator.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control387() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Closes the Notes row and the whole fixed-field table, then opens an h3. The heading's
        ''' text comes only from __control389, so any control added between the two renders inside
        ''' the heading, before " Custom fields".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control388() As LiteralControl
            Return New LiteralControl("</td></tr></table><h3>")
        End Function

        ''' <summary>
        ''' Image with only its ID set, built in the same way as HintImage.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage18() As Image
            Return NewControl(Of Image)("Image18")
        End Function

        ''' <summary>
        ''' Closes the heading and writes the custom-field table's header with eight columns (Field,
        ''' Show, Name, Required, Encrypt, Hide column, Type, Settings). It then starts Custom Field
        ''' 1 and leaves its Show cell open.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control389() As LiteralControl
            Return New LiteralControl(" Custom fields</h3><table><tr><th>Field</th><th>Show</th><th>Name</th><th>Required</th><th>Encrypt</th><th>Hide column</th><th>Type</th><th>Settings</th></tr><tr><td>Custom Field 1</td><td>")
        End Function

        ''' <summary>
        ''' Each custom row has ten controls: four checkboxes (Show, Required, Encrypt, Hide
        ''' column), a Label, a TextBox, a type combo and three settings divs. The fixed rows have
        ''' no Encrypt checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1CheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField1CheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1RequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField1RequiredCheckBox")
        End Function

        ''' <summary>
        ''' The Encrypt checkbox exists only in custom rows. It starts unchecked like the rest.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1EncryptCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField1EncryptCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1HideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField1HideColumnCheckBox")
        End Function

        ''' <summary>
        ''' A Label with only its ID set, so its Text is the empty default until something assigns
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1Label() As Label
            Return NewControl(Of Label)("GenericField1Label")
        End Function

        ''' <summary>
        ''' A TextBox with only its ID set, so it starts with empty Text. Its ID ends in "Textbox"
        ''' with a lower-case b, unlike "TextBox".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField1Textbox() As TextBox
            Return NewControl(Of TextBox)("GenericField1Textbox")
        End Function

        ''' <summary>
        ''' The row's type combo. Its ID starts with "GenField" while the rest of the row uses
        ''' "GenericField", so an ID built from the row's common prefix will not match it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField1FieldType() As Telerik.Web.UI.RadComboBox
            Return NewFieldTypeCombo("GenField1FieldType")
        End Function

        ''' <summary>
        ''' The first of three settings divs for field 1. They differ only in the kind named by
        ''' their ID prefix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordField1Settings() As HtmlGenericControl
            Return NewSettings("PasswordField1Settings")
        End Function

        ''' <summary>
        ''' Settings div for the Select kind of field 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField1Settings() As HtmlGenericControl
            Return NewSettings("SelectField1Settings")
        End Function

        ''' <summary>
        ''' Settings div for the Radio kind of field 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField1Settings() As HtmlGenericControl
            Return NewSettings("RadioField1Settings")
        End Function

        ''' <summary>
        ''' A custom row has six "&lt;/td&gt;&lt;td&gt;" separators. With the cell left open by the
        ''' row-start literal, that makes seven cells after the label, one for each header after
        ''' Field. If all ten controls of a row go into those seven cells, at least one cell holds
        ''' more than one control.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control390() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Only a space: it opens no cell, so whatever is added on either side of it stays in the
        ''' same cell, separated by that space.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control391() As LiteralControl
            Return New LiteralControl(" ")
        End Function

        ''' <summary>
        ''' Second separator of Custom Field 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control392() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Third separator of Custom Field 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control393() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Fourth separator of Custom Field 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control394() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Fifth separator of Custom Field 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control395() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Sixth separator of Custom Field 1, which opens the row's last cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control404() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' An empty literal renders nothing but is still a child control. Any code that finds
        ''' siblings by index counts it, and removing it shifts every later sibling's index.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control414() As LiteralControl
            Return New LiteralControl("")
        End Function

        ''' <summary>
        ''' A second empty literal with the same effect on sibling indexes and no effect on the
        ''' markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control417() As LiteralControl
            Return New LiteralControl("")
        End Function

        ''' <summary>
        ''' Closes Custom Field 1 and starts Custom Field 2 in the same way, so all ten custom rows
        ''' share one layout.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control420() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Custom Field 2</td><td>")
        End Function

        ''' <summary>
        ''' Custom Field 2 controls follow the field 1 pattern with the number 2 in every ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2CheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField2CheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2RequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField2RequiredCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2EncryptCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField2EncryptCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2HideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField2HideColumnCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Label() As Label
            Return NewControl(Of Label)("GenericField2Label")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField2Textbox() As TextBox
            Return NewControl(Of TextBox)("GenericField2Textbox")
        End Function

        ''' <summary>
        ''' Field 2 type combo; a new combo with its own four items, in the same order as field 1's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField2FieldType() As Telerik.Web.UI.RadComboBox
            Return NewFieldTypeCombo("GenField2FieldType")
        End Function

        ''' <summary>
        ''' Field 2's three settings divs, built by NewSettings, so they render as div, not span.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordField2Settings() As HtmlGenericControl
            Return NewSettings("PasswordField2Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField2Settings() As HtmlGenericControl
            Return NewSettings("SelectField2Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField2Settings() As HtmlGenericControl
            Return NewSettings("RadioField2Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control421() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' The space literal of row 2, in the same position as row 1's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control422() As LiteralControl
            Return New LiteralControl(" ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control423() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control424() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control425() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control426() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control435() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Row 2's empty literals, kept for the child count like row 1's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control445() As LiteralControl
            Return New LiteralControl("")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control448() As LiteralControl
            Return New LiteralControl("")
        End Function

        ''' <summary>
        ''' Closes Custom Field 2 and opens Custom Field 3 at its Show cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control451() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Custom Field 3</td><td>")
        End Function

        ''' <summary>
        ''' Custom Field 3's Show checkbox; the other nine controls of the row follow with the
        ''' number 3 in their IDs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3CheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField3CheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3RequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField3RequiredCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3EncryptCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField3EncryptCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3HideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField3HideColumnCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Label() As Label
            Return NewControl(Of Label)("GenericField3Label")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField3Textbox() As TextBox
            Return NewControl(Of TextBox)("GenericField3Textbox")
        End Function

        ''' <summary>
        ''' Field 3 type combo, ID prefix "GenField3".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField3FieldType() As Telerik.Web.UI.RadComboBox
            Return NewFieldTypeCombo("GenField3FieldType")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordField3Settings() As HtmlGenericControl
            Return NewSettings("PasswordField3Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField3Settings() As HtmlGenericControl
            Return NewSettings("SelectField3Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField3Settings() As HtmlGenericControl
            Return NewSettings("RadioField3Settings")
        End Function

        ''' <summary>
        ''' Row 3's separators run from here to __control466: six in all, with one space literal and
        ''' two empty literals after them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control452() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control453() As LiteralControl
            Return New LiteralControl(" ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control454() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control455() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control456() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control457() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control466() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Empty literals of row 3.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control476() As LiteralControl
            Return New LiteralControl("")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control479() As LiteralControl
            Return New LiteralControl("")
        End Function

        ''' <summary>
        ''' Closes Custom Field 3 and starts Custom Field 4.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control482() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Custom Field 4</td><td>")
        End Function

        ''' <summary>
        ''' Custom Field 4's Show checkbox, starting unchecked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4CheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField4CheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4RequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField4RequiredCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4EncryptCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField4EncryptCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4HideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField4HideColumnCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4Label() As Label
            Return NewControl(Of Label)("GenericField4Label")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField4Textbox() As TextBox
            Return NewControl(Of TextBox)("GenericField4Textbox")
        End Function

        ''' <summary>
        ''' Field 4 type combo; index 3 is Radio here as in every row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField4FieldType() As Telerik.Web.UI.RadComboBox
            Return NewFieldTypeCombo("GenField4FieldType")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordField4Settings() As HtmlGenericControl
            Return NewSettings("PasswordField4Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField4Settings() As HtmlGenericControl
            Return NewSettings("SelectField4Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField4Settings() As HtmlGenericControl
            Return NewSettings("RadioField4Settings")
        End Function

        ''' <summary>
        ''' First of row 4's six separators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control483() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control484() As LiteralControl
            Return New LiteralControl(" ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control485() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control486() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control487() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control488() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control497() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Row 4's empty literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control507() As LiteralControl
            Return New LiteralControl("")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control510() As LiteralControl
            Return New LiteralControl("")
        End Function

        ''' <summary>
        ''' Closes Custom Field 4 and starts Custom Field 5.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control513() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Custom Field 5</td><td>")
        End Function

        ''' <summary>
        ''' Custom Field 5's Show checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5CheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField5CheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5RequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField5RequiredCheckBox")
        End Function

        ''' <summary>
        ''' Field 5 Encrypt checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5EncryptCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField5EncryptCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5HideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField5HideColumnCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5Label() As Label
            Return NewControl(Of Label)("GenericField5Label")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField5Textbox() As TextBox
            Return NewControl(Of TextBox)("GenericField5Textbox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField5FieldType() As Telerik.Web.UI.RadComboBox
            ' Field 5 combo, built through the shared helper so its items match the other rows.
            Return NewFieldTypeCombo("GenField5FieldType")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordField5Settings() As HtmlGenericControl
            Return NewSettings("PasswordField5Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField5Settings() As HtmlGenericControl
            Return NewSettings("SelectField5Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField5Settings() As HtmlGenericControl
            Return NewSettings("RadioField5Settings")
        End Function

        ''' <summary>
        ''' First of row 5's six separators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control514() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control515() As LiteralControl
            Return New LiteralControl(" ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control516() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control517() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control518() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control519() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control528() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Row 5's empty literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control538() As LiteralControl
            Return New LiteralControl("")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control541() As LiteralControl
            Return New LiteralControl("")
        End Function

        ''' <summary>
        ''' Closes Custom Field 5 and starts Custom Field 6.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control544() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Custom Field 6</td><td>")
        End Function

        ''' <summary>
        ''' Custom Field 6's Show checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6CheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField6CheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6RequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField6RequiredCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6EncryptCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField6EncryptCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6HideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField6HideColumnCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6Label() As Label
            Return NewControl(Of Label)("GenericField6Label")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField6Textbox() As TextBox
            Return NewControl(Of TextBox)("GenericField6Textbox")
        End Function

        ''' <summary>
        ''' Field 6 type combo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField6FieldType() As Telerik.Web.UI.RadComboBox
            Return NewFieldTypeCombo("GenField6FieldType")
        End Function

        ''' <summary>
        ''' Field 6 settings divs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordField6Settings() As HtmlGenericControl
            Return NewSettings("PasswordField6Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField6Settings() As HtmlGenericControl
            Return NewSettings("SelectField6Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField6Settings() As HtmlGenericControl
            Return NewSettings("RadioField6Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control545() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Row 6's space literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control546() As LiteralControl
            Return New LiteralControl(" ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control547() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control548() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control549() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control550() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control559() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control569() As LiteralControl
            Return New LiteralControl("")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control572() As LiteralControl
            Return New LiteralControl("")
        End Function

        ''' <summary>
        ''' Closes Custom Field 6 and starts Custom Field 7.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control575() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Custom Field 7</td><td>")
        End Function

        ''' <summary>
        ''' Custom Field 7's Show checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7CheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField7CheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7RequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField7RequiredCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7EncryptCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField7EncryptCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7HideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField7HideColumnCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Label() As Label
            Return NewControl(Of Label)("GenericField7Label")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField7Textbox() As TextBox
            Return NewControl(Of TextBox)("GenericField7Textbox")
        End Function

        ''' <summary>
        ''' Field 7 type combo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField7FieldType() As Telerik.Web.UI.RadComboBox
            Return NewFieldTypeCombo("GenField7FieldType")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordField7Settings() As HtmlGenericControl
            Return NewSettings("PasswordField7Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField7Settings() As HtmlGenericControl
            Return NewSettings("SelectField7Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField7Settings() As HtmlGenericControl
            Return NewSettings("RadioField7Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control576() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control577() As LiteralControl
            Return New LiteralControl(" ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control578() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control579() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control580() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control581() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control590() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Row 7's empty literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control600() As LiteralControl
            Return New LiteralControl("")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control603() As LiteralControl
            Return New LiteralControl("")
        End Function

        ''' <summary>
        ''' Closes Custom Field 7 and starts Custom Field 8.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control606() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Custom Field 8</td><td>")
        End Function

        ''' <summary>
        ''' Custom Field 8's Show checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8CheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField8CheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8RequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField8RequiredCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8EncryptCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField8EncryptCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8HideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField8HideColumnCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8Label() As Label
            Return NewControl(Of Label)("GenericField8Label")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField8Textbox() As TextBox
            Return NewControl(Of TextBox)("GenericField8Textbox")
        End Function

        ''' <summary>
        ''' Field 8 type combo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField8FieldType() As Telerik.Web.UI.RadComboBox
            Return NewFieldTypeCombo("GenField8FieldType")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordField8Settings() As HtmlGenericControl
            Return NewSettings("PasswordField8Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField8Settings() As HtmlGenericControl
            Return NewSettings("SelectField8Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField8Settings() As HtmlGenericControl
            Return NewSettings("RadioField8Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control607() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Row 8's space literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control608() As LiteralControl
            Return New LiteralControl(" ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control609() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control610() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control611() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control612() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control621() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control631() As LiteralControl
            Return New LiteralControl("")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control634() As LiteralControl
            Return New LiteralControl("")
        End Function

        ''' <summary>
        ''' Closes Custom Field 8 and starts Custom Field 9.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control637() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Custom Field 9</td><td>")
        End Function

        ''' <summary>
        ''' Custom Field 9's Show checkbox.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9CheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField9CheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9RequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField9RequiredCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9EncryptCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField9EncryptCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9HideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField9HideColumnCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9Label() As Label
            Return NewControl(Of Label)("GenericField9Label")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField9Textbox() As TextBox
            Return NewControl(Of TextBox)("GenericField9Textbox")
        End Function

        ''' <summary>
        ''' Field 9 type combo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField9FieldType() As Telerik.Web.UI.RadComboBox
            Return NewFieldTypeCombo("GenField9FieldType")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordField9Settings() As HtmlGenericControl
            Return NewSettings("PasswordField9Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField9Settings() As HtmlGenericControl
            Return NewSettings("SelectField9Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField9Settings() As HtmlGenericControl
            Return NewSettings("RadioField9Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control638() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control639() As LiteralControl
            Return New LiteralControl(" ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control640() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control641() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control642() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control643() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control652() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Row 9's empty literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control662() As LiteralControl
            Return New LiteralControl("")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control665() As LiteralControl
            Return New LiteralControl("")
        End Function

        ''' <summary>
        ''' Closes Custom Field 9 and starts Custom Field 10, the last row. Its label ends in two
        ''' digits, so any code that parses field numbers from IDs must handle "10" as well as "1"
        ''' to "9".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control668() As LiteralControl
            Return New LiteralControl("</td></tr><tr><td>Custom Field 10</td><td>")
        End Function

        ''' <summary>
        ''' Custom Field 10's Show checkbox. Its ID begins with the same text as
        ''' GenericField1CheckBox, so a prefix match on "GenericField1" also hits this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10CheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField10CheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10RequiredCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField10RequiredCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10EncryptCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField10EncryptCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10HideColumnCheckBox() As CheckBox
            Return NewControl(Of CheckBox)("GenericField10HideColumnCheckBox")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10Label() As Label
            Return NewControl(Of Label)("GenericField10Label")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenericField10Textbox() As TextBox
            Return NewControl(Of TextBox)("GenericField10Textbox")
        End Function

        ''' <summary>
        ''' Field 10 type combo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlGenField10FieldType() As Telerik.Web.UI.RadComboBox
            Return NewFieldTypeCombo("GenField10FieldType")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordField10Settings() As HtmlGenericControl
            ' Field 10 Password settings div.
            Return NewSettings("PasswordField10Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSelectField10Settings() As HtmlGenericControl
            Return NewSettings("SelectField10Settings")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadioField10Settings() As HtmlGenericControl
            ' Field 10 Radio settings div, the last of the thirty.
            Return NewSettings("RadioField10Settings")
        End Function

        ''' <summary>
        ''' First of row 10's six separators.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control669() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Row 10's space literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control670() As LiteralControl
            Return New LiteralControl(" ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control671() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control672() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control673() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control674() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Sixth separator of row 10, opening the table's final cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control683() As LiteralControl
            Return New LiteralControl("</td><td>")
        End Function

        ''' <summary>
        ''' Row 10's empty literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control693() As LiteralControl
            Return New LiteralControl("")
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control696() As LiteralControl
            Return New LiteralControl("")
        End Function

        ''' <summary>
        ''' Closes the last cell, the last row and the custom-field table. It adds no new row, so
        ''' the table has exactly ten custom rows after its header.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control699() As LiteralControl
            Return New LiteralControl("</td></tr></table>")
        End Function

    End Class
End Namespace
