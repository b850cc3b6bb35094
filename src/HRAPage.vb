''' <summary>
''' Declares a page type that adds nothing to its inherited Page base class.
''' </summary>
Public Class HRAPage
    Inherits Page
End Class
