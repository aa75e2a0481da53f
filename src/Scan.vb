''' <summary>
''' A Form subclass; its declaration adds no members or behaviour to Form.
''' </summary>
Public Class Scan
    Inherits Form
End Class
