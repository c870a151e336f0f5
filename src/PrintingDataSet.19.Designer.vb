Option Strict Off
Option Explicit On

Partial Public Class PrintingDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonTimeSheetDataTable
        Inherits Global.System.Data.TypedTableBase(Of PersonTimeSheetRow)
        
        Public Sub SetMe(ByVal CDS As CurDataSet, ByVal SubjectExport As SubjectExportDataTable)
            
            Me.Clear
            
            Dim DateFilter As String = CurrentDateFilter
            
            Dim LS As Integer() = (From X As CurDataSet.Family_HRow In CDS.Family_H.Select("H >0 AND " & CurrentDateFilter) Where X.FamilyTimesheetRow.IsDeleted = 0 And X.FamilyTimesheetRow.FamiliesKeyRow.IsDeleted = 0 Select X.CT2).ToArray
            
            Dim FT1 As Integer() = (From X As CurDataSet.family_ct1Row In CDS.family_ct1.Select(CurrentDateFilter) Where X.FamilyTimesheetRow.IsDeleted = 0 And X.FamilyTimesheetRow.FamiliesKeyRow.IsDeleted = 0 Select X.CT2).ToArray
            
            Dim DDT As Integer() = LS.Except(FT1).ToArray
            
            For Each CT2 As Integer In DDT
                
                Dim TR As CurDataSet.FamilyTimesheetRow = CDS.FamilyTimesheet.FindByCT2(CT2)
                
                If CDS.Families.Select("IsDeleted =0 AND CF =" & TR.CF).Count > 0 Then
                    
                    Dim Test As String = FamilyGroupName(CDS.SchoolGroups, CDS.Families, TR.CF)
                    
                    If Test = "" Then Continue For
                    
                    Dim FH1 As CurDataSet.Family_HRow() = CDS.Family_H.Select("CT2 =" & CT2 & " AND H >0 AND " & CurrentDateFilter)
                    
                    Select Case FH1.Count
                        
                        Case 1
                            
                            Dim SGNP As Object() = CSPCode_Name_Field(CDS, TR, SubjectExport)
                            
                            If SGNP.Length > 0 Then
                                
                                Dim PTR As PersonTimeSheetRow = FindByCT1CSP(0, SGNP(0))
                                
                                If IsNothing(PTR) Then
                                    
                                    PTR = NewPersonTimeSheetRow()
                                    
                                    PTR.CT1 = 0
                                    
                                    PTR.CSP = SGNP(0)
                                    
                                    PTR.FIO = "_Вакансия"
                                    
                                    PTR.SP = SGNP(1)
                                    
                                    Rows.Add(PTR)
                                    
                                End If
                                
                                Dim Q As Object = SGNP(2)
                                
                                PTR(Q) = PTR(Q) + FH1(0).H
                                
                            End If
                    End Select
                End If
            Next
            
            For Each NR In (From X As CurDataSet.Tarif1Row In CDS.Tarif1.Select(CurrentDateFilter, "FIO")
                            Select X.CT1, X.FIO)
                
                For Each Q In (From X As CurDataSet.family_ct1Row In CDS.family_ct1.Select(DateFilter & " AND CT1 =" & NR.CT1)
                               Where X.FamilyTimesheetRow.IsDeleted = 0 And X.FamilyTimesheetRow.FamiliesKeyRow.IsDeleted = 0
                               Select X.CT2, X.FamilyTimesheetRow.CP, X.FamilyTimesheetRow.CF)
                    
                    Dim FH2 As CurDataSet.Family_HRow() = CDS.Family_H.Select("CT2 =" & Q.CT2 & " AND " & DateFilter)
                    
                    If FH2.Length = 1 Then
                        
                        If FH2(0).H > 0 Then
                            
                            Dim SGNP As Object() = CSPCode_Name_Field(CDS, CDS.FamilyTimesheet.FindByCT2(Q.CT2), SubjectExport)
                            
                            If SGNP.Length > 0 Then
                                
                                Dim PTR As PersonTimeSheetRow = FindByCT1CSP(NR.CT1, SGNP(0))
                                
                                If IsNothing(PTR) Then
                                    
                                    PTR = NewPersonTimeSheetRow()
                                    
                                    PTR.CT1 = NR.CT1
                                    
                                    PTR.CSP = SGNP(0)
                                    
                                    PTR.FIO = NR.FIO
                                    
                                    PTR.SP = SGNP(1)
                                    
                                    Rows.Add(PTR)
                                    
                                End If
                                
                                Dim Q1 As Object = SGNP(2)
                                
                                PTR(Q1) = PTR(Q1) + FH2(0).H
                                
                            End If
                        End If
                    Else
                        Continue For
                    End If
                Next
            Next
            
            Dim CTS As Integer() = (From X As PersonTimeSheetRow In Rows Select X.CT1).ToArray
            
            CTS = CTS.Union(New Integer() {}).ToArray
            
            Dim CTc As Integer = UBound(CTS)
            
            For I1 As Integer = 0 To CTc
                
                Dim CT1 As Integer = CTS(I1)
                
                Dim Z As Double = (From X As PersonTimeSheetRow In Rows Where X.CT1 = CT1 Select X.C1).ToArray.Sum +
                    (From X As PersonTimeSheetRow In Rows Where X.CT1 = CT1 Select X.C5).ToArray.Sum +
                    (From X As PersonTimeSheetRow In Rows Where X.CT1 = CT1 Select X.C10).ToArray.Sum +
                    (From X As PersonTimeSheetRow In Rows Where X.CT1 = CT1 Select X.V1).ToArray.Sum +
                    (From X As PersonTimeSheetRow In Rows Where X.CT1 = CT1 Select X.V5).ToArray.Sum +
                    (From X As PersonTimeSheetRow In Rows Where X.CT1 = CT1 Select X.V10).ToArray.Sum +
                    (From X As PersonTimeSheetRow In Rows Where X.CT1 = CT1 Select X.P).ToArray.Sum
                
                Z = Math.Round(Z, 2)
                
                For Each NP As PersonTimeSheetRow In (From X As PersonTimeSheetRow In Rows Where X.CT1 = CT1 Select X)
                    NP.T = Z
                Next
            Next
            
            Dim CSPC As Integer() = (From X As PersonTimeSheetRow In Rows Select X.CSP).ToArray
            CSPC = CSPC.Union(New Integer() {}).ToArray
            
            Dim CSPc1 As Integer = UBound(CSPC)
            
            For I1 As Integer = 0 To CSPc1
                
                Dim CSP As Integer = CSPC(I1)
                
                Dim NR As PersonTimeSheetRow = NewPersonTimeSheetRow()
                
                NR.CT1 = (0 - I1) - 1
                NR.SP = ""
                NR.CSP = CSP
                
                Dim sp As String() = (From X As PersonTimeSheetRow In Rows Where X.CSP = CSP Select S = X.SP).ToArray
                NR.FIO = "Итого по " & sp(0)
                
                NR.C1 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CSP = CSP Select X.C1).ToArray.Sum, 2)
                NR.C5 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CSP = CSP Select X.C5).ToArray.Sum, 2)
                NR.C10 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CSP = CSP Select X.C10).ToArray.Sum, 2)
                NR.V1 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CSP = CSP Select X.V1).ToArray.Sum, 2)
                NR.V5 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CSP = CSP Select X.V5).ToArray.Sum, 2)
                NR.V10 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CSP = CSP Select X.V10).ToArray.Sum, 2)
                NR.P = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CSP = CSP Select X.P).ToArray.Sum, 2)
                NR.T = NR.C1 + NR.C5 + NR.C10 + NR.V1 + NR.V5 + NR.V10 + NR.P
                
                Rows.Add(NR)
                
            Next
            
            Dim IR As PersonTimeSheetRow = NewPersonTimeSheetRow()
            
            IR.CT1 = (0 - UBound(CSPC) - 2)
            IR.FIO = "ВСЕГО"
            IR.CSP = -1
            IR.SP = "Все СП"
            IR.C1 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CT1 < 0 Select X.C1).ToArray.Sum, 2)
            IR.C5 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CT1 < 0 Select X.C5).ToArray.Sum, 2)
            IR.C10 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CT1 < 0 Select X.C10).ToArray.Sum, 2)
            IR.V1 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CT1 < 0 Select X.V1).ToArray.Sum, 2)
            IR.V5 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CT1 < 0 Select X.V5).ToArray.Sum, 2)
            IR.V10 = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CT1 < 0 Select X.V10).ToArray.Sum, 2)
            IR.P = Math.Round((From X As PersonTimeSheetRow In Rows Where X.CT1 < 0 Select X.P).ToArray.Sum, 2)
            
            IR.T = IR.C1 + IR.C5 + IR.C10 + IR.V1 + IR.V5 + IR.V10 + IR.P
            
            Rows.Add(IR)
            
            Dim SRTC As Integer = 0
            Dim LS1 As Integer = 0
            
            For Each mx As PersonTimeSheetRow In Me.Select("FIO Like '*вакансия*'", "FIO, SP")
                If LS1 <> mx.CT1 Then
                    LS1 = mx.CT1
                    SRTC += 1
                End If
                mx.SRT = SRTC
            Next
            
            SRTC += 100
            For Each mx As PersonTimeSheetRow In Me.Select("CT1 >0 AND SRT =0", "FIO, SP")
                If LS1 <> mx.CT1 Then
                    LS1 = mx.CT1
                    SRTC += 1
                End If
                mx.SRT = SRTC
            Next
            Dim CTj As Integer = (0 - UBound(CSPC)) - 2
            For Each mx As PersonTimeSheetRow In Me.Select("CT1 > " & CTj & " AND CT1 <0 AND SRT =0", "SP")
                If LS1 <> mx.CT1 Then
                    LS1 = mx.CT1
                    SRTC += 1
                End If
                mx.SRT = SRTC
            Next
            For Each mx As PersonTimeSheetRow In Me.Select("CT1 =" & CTj)
                SRTC += 1
                mx.SRT = SRTC
            Next
            For Each TR As PersonTimeSheetRow In Rows
                If TR.C1 = 0 Then TR.SetC1Null()
                If TR.C5 = 0 Then TR.SetC5Null()
                If TR.C10 = 0 Then TR.SetC10Null()
                
                If TR.V1 = 0 Then TR.SetV1Null()
                If TR.V5 = 0 Then TR.SetV5Null()
                If TR.V10 = 0 Then TR.SetV10Null()
                
                If TR.P = 0 Then TR.SetPNull()
            Next
            
        End Sub
        
    End Class
    
End Class
