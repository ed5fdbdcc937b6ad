Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4BillPrint

    ''' <summary>
    ''' The bill procedures that the print calls on its open connection, with the bill's date, series,
    ''' number and store (BDate, BSeries, BNumber, SCode) as named parameters. Each answers the
    ''' procedure's text, or an error text where it fails.
    ''' </summary>
    Public Module BillPrintHelper

        Public Function GetBillCopyHeader4Print(ByVal Con As Common.DbConnection, ByVal ParamTable As Hashtable, ByVal CopyType As Integer) As String
            Return Helper.GetProcedureText(Con, "ssp_BillCopyHeader4Print", WithCopyType(ParamTable, CopyType))
        End Function

        Public Function GetBillCopyDetail4Print(ByVal Con As Common.DbConnection, ByVal ParamTable As Hashtable, ByVal CopyType As Integer) As String
            Return Helper.GetProcedureText(Con, "ssp_BillCopyDetail4Print", WithCopyType(ParamTable, CopyType))
        End Function

        ''' <summary>Calls the named procedure and puts its text in Result; the fourth and sixth arguments are not read.</summary>
        Public Sub GetResult4StoreProc(ByVal Con As Common.DbConnection, ByVal ProcedureName As String, ByVal ParamTable As Hashtable, ByVal OutputParams As Object, ByRef Result As String, ByVal Transaction As Object)
            Result = Helper.GetProcedureText(Con, ProcedureName, ParamTable)
        End Sub

        ''' <summary>The caller's parameters and CopyType, leaving the caller's table as it was.</summary>
        Private Function WithCopyType(ByVal ParamTable As Hashtable, ByVal CopyType As Integer) As Hashtable
            Dim Params As New Hashtable(ParamTable)
            Params.Add("CopyType", CopyType)
            Return Params
        End Function

    End Module

End Namespace
