''' <summary>The kiosk's picture button: a ButtonX that shows Image, and PressedImage while it is pressed.</summary>
Public Class myButton
    Inherits DevComponents.DotNetBar.ButtonX
End Class
