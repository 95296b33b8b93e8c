' The company's common library: the settings records that the start fills.
Namespace Global.cspVarSetup

    Public Class clsVarSetup
        ' The signed-in user; Part "9" is the administrator.
        Public Class userRecord
            Public Id As String = ""
            Public Name As String = ""
            Public Part As String = ""
        End Class

        ' The program's settings.
        Public Class SuRec
            Public DBDir As String = ""
            Public JinryoDir As String = ""
            Public MisDir As String = ""
            Public YoungsuPrtProg As String = ""
        End Class

        ' One business's settings.
        Public Class SaupRec
            Public Yoyangno As String = ""
            Public kSetup11 As String = ""
            Public kSetup31 As String = ""
            Public kSetup32 As String = ""
        End Class
    End Class

End Namespace
