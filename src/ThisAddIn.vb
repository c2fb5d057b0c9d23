Imports Microsoft.Office.Interop

''' <summary>
''' The add-in as Outlook loads it: the host (the VSTO runtime) creates it with Outlook's
''' Application and then runs its startup.
''' </summary>
Public Class ThisAddIn

    Public ReadOnly Application As Outlook.Application
    Public myApplicationWrapper As ApplicationWrapper

    Public Sub New(ByVal application As Outlook.Application)
        Me.Application = application
        Globals.ThisAddIn = Me
    End Sub

    Public Sub ThisAddIn_Startup()
        Addtrace("Entering ThisAddIn_Startup")
        myApplicationWrapper = New ApplicationWrapper()
        Addtrace("Exiting ThisAddIn_Startup")
    End Sub

End Class

Friend NotInheritable Class Globals
    Friend Shared ThisAddIn As ThisAddIn
End Class
