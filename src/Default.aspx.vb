Imports System.Web.UI

Partial Public Class _Default
    Inherits HRAPage
End Class
