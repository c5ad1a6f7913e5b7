Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class insurance_inshome_master
        Inherits Global.Insurance_InsHome

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Insurance/InsHome.master"
            Me.ContentPlaceHolders.Add("masterhead")
            Me.ContentPlaceHolders.Add("doctorcontentplaceholder")
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlContentPlaceHolder(ByVal id As String) As ContentPlaceHolder
            Dim ctrl As New ContentPlaceHolder()
            ctrl.ID = id
            Dim template As ITemplate = Me.ContentTemplates(id)
            If template IsNot Nothing Then
                template.InstantiateIn(ctrl)
            End If
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhead() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <link href=""/node_modules/jquery-ui-dist/jquery-ui.min.css"" rel=""stylesheet"" type=""text/css"" />" & vbCrLf & "    <script src=""/node_modules/jquery/dist/jquery.min.js"" type=""text/javascript""></script>" & vbCrLf & "    <script src=""/node_modules/jquery-ui-dist/jquery-ui.min.js"" type=""text/javascript""></script>" & vbCrLf & "    <script src=""/node_modules/jquery.session/jquery.session.js"" type=""text/javascript""></script>" & vbCrLf & "    "))
            Me.Masterhead = Me.__BuildControlContentPlaceHolder("Masterhead")
            parser.AddParsedSubObject(Me.Masterhead)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            Dim ctrl As New HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Me.ScriptManager1 = New ScriptManager()
            Me.ScriptManager1.ID = "ScriptManager1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            parser.AddParsedSubObject(Me.ScriptManager1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Me.DoctorContentPlaceHolder = Me.__BuildControlContentPlaceHolder("DoctorContentPlaceHolder")
            parser.AddParsedSubObject(Me.DoctorContentPlaceHolder)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As insurance_inshome_master)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<!DOCTYPE html>" & vbCrLf & "<html>" & vbCrLf))
            parser.AddParsedSubObject(Me.__BuildControlhead())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
            parser.AddParsedSubObject(Me.__BuildControlform1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub

    End Class

End Namespace
