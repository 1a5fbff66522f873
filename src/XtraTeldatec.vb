''' <summary>
''' A public class with no members beyond those every object inherits.
''' </summary>
Public Class XtraTeldatec

End Class
