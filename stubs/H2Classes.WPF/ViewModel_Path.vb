' Stand-in for the maker's H2Classes.ViewModel.ViewModel_Path (not to be had): the data folder of a kind of
' program. The maker's version finds it through the registry entry of the program's (OEM) brand; this one
' uses a folder per program kind under the user's local application data, CalvaNor\OEM<kind>.
Imports System.IO

Namespace H2Classes.ViewModel
    Public Class ViewModel_Path
        Public Function getOEM_Registry_Name_Folder(programKubun As Integer) As String
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "CalvaNor", "OEM" & programKubun)
        End Function
    End Class
End Namespace
