''' <summary>
''' Contract for a practice control that is placed into a DevExpress layout with a unit of work,
''' filled from client or consultation rows, and saved.
''' </summary>
Public Interface IPracticeControl
    Property Title As String
    Property ConsultationField As String
    Property LayoutItemName As String
    Sub LoadControl(ClientLayoutControl As DevExpress.XtraLayout.LayoutControl, ByRef uOW As myPractice.Data.UOWBPA)
    Sub LoadClient(ByRef ClientHistoryRow As myPractice.Data.ClientHistory)
    ''' <summary>
    ''' Overload that also passes the client row along with its history row.
    ''' </summary>
    Sub LoadClient(ByRef ClientHistoryRow As myPractice.Data.ClientHistory, ByRef Client As myPractice.Data.Client)
    Sub LoadConsultation(ByRef ConsultationRow As myPractice.Data.Consultation, ByRef ClientName As String)
    Sub Save()
End Interface
