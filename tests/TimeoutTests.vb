Public Class TimeoutTests
    Inherits KioskTest
End Class
