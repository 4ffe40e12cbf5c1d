''' <summary>
''' German help form; the tests expect its txt_help to mention "Text erstellen".
''' </summary>
Public Class Help__Deutsch_

End Class
