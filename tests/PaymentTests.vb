Public Class PaymentTests
    Inherits KioskTest
End Class
