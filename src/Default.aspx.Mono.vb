Partial Class admin_systemsettings_default

    ''' <summary>
    ''' The page class writes its client script from a string resource that the page compiler
    ''' would have stored in the assembly. Mono cannot read one, so these three calls serve the
    ''' script file compiled into App.dll (ASP\Default.aspx.js); offsets and sizes are in bytes.
    ''' </summary>
    Private stringResource As Byte()

    Protected Shadows Function ReadStringResource() As Object
        Using stream As IO.Stream = GetType(admin_systemsettings_default).Assembly.GetManifestResourceStream("Default.aspx.js"), buffer As New IO.MemoryStream()
            stream.CopyTo(buffer)
            Return buffer.ToArray()
        End Using
    End Function

    Protected Shadows Sub SetStringResourcePointer(stringResourcePointer As Object, maxResourceOffset As Integer)
        stringResource = stringResourcePointer
    End Sub

    Protected Shadows Sub WriteUTF8ResourceString(output As HtmlTextWriter, offset As Integer, size As Integer, fAsciiOnly As Boolean)
        output.Write(Text.Encoding.UTF8.GetString(stringResource, offset, size))
    End Sub

    ''' <summary>
    ''' Mono's Control has no ValidateRequestMode; web.config turns request validation off instead.
    ''' </summary>
    Protected Shadows Property ValidateRequestMode As ValidateRequestMode

    ''' <summary>
    ''' Mono indents a multi-line text box's text with the writer's tabs, which the browser would post
    ''' back as part of the text; the page is written without indentation.
    ''' </summary>
    Protected Overrides Function CreateHtmlTextWriter(tw As IO.TextWriter) As HtmlTextWriter
        Return New HtmlTextWriter(tw, "")
    End Function

End Class
