' Sets the page going: FrameworkInitialize builds the html page with one server form holding the
' Customize Fields tab, and __PageInspector_SetTraceData hands the trace array to the Page
' Inspector runtime when that assembly is loaded.
Namespace ASP
    Partial Public Class passwords_templates_edit_aspx

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Dim form As HtmlForm = New HtmlForm()
            form.ID = "form1"
            form.Controls.Add(__BuildControlCustomizeFieldsPage())
            Dim parser As IParserAccessor = Me
            parser.AddParsedSubObject(New LiteralControl("<!DOCTYPE html><html><head><title>Customize Fields</title></head><body>"))
            parser.AddParsedSubObject(form)
            parser.AddParsedSubObject(New LiteralControl("</body></html>"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __PageInspector_SetTraceData(ByVal traceData As Object())
            For Each loaded As System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If loaded.GetName().Name <> "Microsoft.VisualStudio.Web.PageInspector.Runtime" Then Continue For
                For Each runtimeType As Type In loaded.GetTypes()
                    Dim setter As System.Reflection.MethodInfo = runtimeType.GetMethod("SetTraceData", New Type() {GetType(Object())})
                    If setter IsNot Nothing AndAlso setter.IsStatic Then
                        setter.Invoke(Nothing, New Object() {traceData})
                        Return
                    End If
                Next
            Next
        End Sub

    End Class
End Namespace
