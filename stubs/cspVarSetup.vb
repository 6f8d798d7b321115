' Stand-in for the HIS's shared settings library (cspVarSetup): the records the kiosk is handed.
Namespace cspVarSetup

    Public Class clsVarSetup

        ''' <summary>The signed-in user; ID is written to every row the kiosk saves.</summary>
        Public Structure userRecord
            Public ID As String
        End Structure

        ''' <summary>The workstation's settings (WSREC).</summary>
        Public Structure wsRecord
            ''' <summary>The database every statement runs in.</summary>
            Public DBDir As String
            ''' <summary>Its 3rd character "Y": card receipts are on.</summary>
            Public Setup99 As String
            ''' <summary>"H": resident numbers are encrypted by the program, not by the database.</summary>
            Public Setup237 As String
            ''' <summary>"Y": the care search goes through it/wj and checks vendors.</summary>
            Public Setup251 As String
        End Structure

    End Class

End Namespace
