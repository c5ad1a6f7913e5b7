Partial Public Class Insurance_InsHome
    Inherits MasterPage

    Protected Masterhead, DoctorContentPlaceHolder As ContentPlaceHolder
    Protected form1 As HtmlForm
    ''' <summary>
    ''' The content page's update panels need this script manager on the page.
    ''' </summary>
    Protected ScriptManager1 As ScriptManager

End Class
