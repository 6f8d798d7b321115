Public Class SearchTests
    Inherits KioskTest
End Class
