Public Class CareTests
    Inherits KioskTest
End Class
