' Permits consistent ReportCriteria retrieval from forms with different methods of obtaining report criteria.
Public Interface IReportPrompt
    ''' <summary>
    ''' Callers obtain criteria through this single member, whichever form implements it.
    ''' </summary>
    Function GetFilterCritera() As ReportCriteria
End Interface
