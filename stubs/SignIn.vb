''' <summary>
''' STAND-IN for the hospital system's sign-in, which is not part of this code. That system signs
''' the user in and puts UserCode and HoCode into the session before it opens the UTI entry form.
''' This page only stores the UserCode and HoCode it is given and redirects to the form with the
''' patient's query string: /SignIn.aspx?UserCode=..&amp;HoCode=..&amp;Pt_No=..&amp;IpNo=..&amp;DoCode=..
''' </summary>
Public Class SignIn
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Session("UserCode") = Request.QueryString("UserCode")
        Session("HoCode") = Request.QueryString("HoCode")
        Response.Redirect("NS/UTIEntryForm.aspx?Pt_No=" & HttpUtility.UrlEncode(Request.QueryString("Pt_No")) &
                          "&IpNo=" & HttpUtility.UrlEncode(Request.QueryString("IpNo")) &
                          "&DoCode=" & HttpUtility.UrlEncode(Request.QueryString("DoCode")))
    End Sub
End Class
