' Shared settings used by the modules: connection strings, the program name and display lists.
Namespace evtaNor
Friend NotInheritable Class Settings
    ''' <summary>
    ''' Read from configuration when the class is first used; a missing entry makes that first use
    ''' throw.
    ''' </summary>
    Public Shared rdLoginConnStr As String = Global.System.Configuration.ConfigurationManager.ConnectionStrings("rdLoginConnStr").ConnectionString
    Public Shared rdConnStr As String
    Public Shared constPROGRAMNAVN As String = "ixdeRix"
    ''' <summary>
    ''' Index 0 is a placeholder so month numbers 1–12 index directly.
    ''' </summary>
    Public Shared constMAANEDNAVNE() As String = {"Ingen", "Januar", "Februar", "Marts", "April", "Maj", "Juni", _
                                                  "Juli", "August", "September", "Oktober", "November", "December"}
    Public Shared constPRISPERIODE() As String = {"", "Pr. gang", "Uge", "Måned", "Kvartal", "Halvår", "År"}

End Class
End Namespace
