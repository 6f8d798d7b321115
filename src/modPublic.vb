''' <summary>The kiosk's shared declarations (ChartPageForm imports it).</summary>
Module modPublic
End Module
