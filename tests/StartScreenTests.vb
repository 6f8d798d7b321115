Public Class StartScreenTests
    Inherits KioskTest
End Class
