Namespace SFDL.LoaderExtensions
''' <summary>
'''   Möglichkeiten den Speedreport anzuzeigen
''' </summary>
Public Enum SpeedreportView
    ''' <summary>
    '''   per GUI (SpeedreportView Form) anzeigen
    ''' </summary>
    ShowGUI
    ''' <summary>
    '''   als Textdatei speichern
    ''' </summary>
    Write2File
    ''' <summary>
    '''   keine Ausgabe (auch kein GUI)
    ''' </summary>
    Hide
End Enum
End Namespace
