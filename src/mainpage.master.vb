Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class MainPage
    Inherits System.Web.UI.MasterPage
    Dim dbconn As New cCommon
    Dim strPath As String = ""
    Dim intPath As Integer = 0
    Dim iIndex As Integer = 0
    Dim intStart As Integer = 0
    ''' <summary>
    ''' Relative page names that start out resolved from the site root and get one "../" added per
    ''' folder level below it.
    ''' </summary>
    Dim strFooterPage As String = "footer.aspx"
    Dim strTopPage As String = "top.aspx"

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack() Then
            strPath = Request.Path
            ' Paths containing TPWBBS discount one more segment.
            If strPath.Contains("TPWBBS") Then
                intStart = 3
            Else
                ' Without TPWBBS, "/board/list.aspx" splits into "", "board" and "list.aspx", and
                ' 3 minus 2 gives depth 1.
                intStart = 2
            End If
            ' Folder depth below the site root, e.g. "/TPWBBS/board/list.aspx" splits into 4
            ' parts, minus 3 gives 1.
            intPath = strPath.Split("/"c).Length - intStart

            ' When intPath is 0 or negative, the loop does not run and both names stay unprefixed.
            ' With intPath 1, the top page becomes "../top.aspx".
            For iIndex = 1 To intPath
                strTopPage = "../" & strTopPage
                strFooterPage = "../" & strFooterPage
            Next
            iBottom.Attributes("src") = strFooterPage
            iTop.Attributes("src") = strTopPage
        End If
    End Sub

End Class
