''' <summary>
''' A form class with no code of its own here; the tests set its nudWidth and nudHeight boxes.
''' </summary>
Public Class frmSetSize

End Class
