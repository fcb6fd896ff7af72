Imports CommonLibrary.ITAssetTool.DataType

''' <summary>
''' Start of the report program and the state that Report's methods read. The listener runs it with
''' three arguments: destination, report type and schedule id. Types 0, 1 and 2 are the software
''' change reports (new installs, removals, current installs); the others read the rows that the
''' schedule's filter selects.
''' </summary>
Friend Module Program
    Public destinatario As String = ""
    Public Reportsoftware As String = ""
    Public ReportPCsoftware As String = ""
    ' Filter texts shown in the report headers.
    Public software As String = ""
    Public user As String = ""
    Public process_filter As String = ""
    Public os As String = ""
    Public computer As String = ""
    Public PopulatedSoftwares As New List(Of Software)
    Public PopulatedSAM As New List(Of SAM)
    Public PopulatedUsers As New List(Of ZALVAVIAUser)
    Public PopulatedProcess As New List(Of ZALVAVIAProcess)
    Public PopulatedOS As New List(Of ZALVAVIAOperatingSystem)
    Public PopulatedAudit As New List(Of Evento)
    Public PopulatedComputers As New List(Of Computer)

    Sub Main(args As String())
        PdfSharp.Fonts.GlobalFontSettings.FontResolver = New DejaVuFontResolver
        destinatario = args(0)
        Dim rep As New Report
        If IsNumeric(args(1)) Then
            rep.docToPDF_PrintReport(destinatario, args(1))
            Return
        End If
        Dim config As ZALVAVIAConfig = CommonLibrary.DatabasePassword.GetInstance().GetConfig()
        Dim db = CommonLibrary.Database.GetInstance(config.MSSqlIstance.ToString.Length > 0 And config.SQLUser.Length > 0, config)
        Dim filter As String = db.Getschedule(args(2))(0).filter
        Select Case args(1)
            Case "Software"
                software = filter
                PopulatedSoftwares.AddRange(db.GetSoftware(filter))
                rep.docToPDF_Software(destinatario)
            Case "SAM"
                PopulatedSAM.AddRange(db.GetSAM(filter))
                rep.docToPDF_RepSAM(destinatario)
            Case "User"
                user = filter
                PopulatedUsers.AddRange(db.GetUser(filter))
                rep.docToPDF_User(destinatario)
            Case "Process"
                process_filter = filter
                PopulatedProcess.AddRange(db.GetProcess(filter))
                rep.docToPDF_Process(destinatario)
            Case "OS"
                os = filter
                PopulatedOS.AddRange(db.GetOs(filter))
                rep.docToPDF_OS(destinatario)
            Case "Audit"
                PopulatedAudit.AddRange(db.GetEvento(filter))
                rep.DocToPDF_Audit(filter, destinatario)
            Case "Computer"
                computer = filter
                PopulatedComputers.AddRange(db.GetComputer(filter))
                rep.docToPDF_Computer(destinatario)
        End Select
    End Sub
End Module
