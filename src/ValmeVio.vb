' Builds a printable bill or credit-note report for one stored transaction and hands it back
' through the IBillPrint interface. A caller first sets the transaction key through the
' properties, then calls CreatePrint. CreatePrint opens a connection and fetches the bill header
' and item lines as XML through the imported helper calls. It then loads store and customer
' details as XML from stored procedures and fills the report labels from their attributes. Finally
' it totals the item rows and binds the report's item cells to the "Product" table read from the
' item XML. The Finally block closes the connection before the report is returned.
Imports System.Data.SqlClient
Imports Fennoren.Web.Util4BillPrint.BillPrintHelper
Imports Fennoren.Web.Help.Helper
Imports System.Data
Imports System.Text
Imports System.IO
Imports System
Imports System.Web
Imports Fennoren.Shopaid
Imports DevExpress.XtraReports.UI

Public Class ValmeVio

    Implements Interfaces.IBillPrint

#Region "Variables"
    ''' <summary>
    ''' Each Print_ field backs one interface property. CreatePrint reads only StoreCode,
    ''' TransactionDate, TransactionSeries and TransactionNumber, so these must be set before it is
    ''' called.
    ''' </summary>
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_FilePath As String
    Dim Print_Mode As String
    Dim Print_ImagePath As String

    ''' <summary>
    ''' Held as fields so that the Finally block in CreatePrint can release whichever of them is
    ''' set, whatever stage the method failed at.
    ''' </summary>
    Dim Con As Common.DbConnection
    Dim Cmd As Common.DbCommand
    Dim rdr As Common.DbDataReader

    ''' <summary>
    ''' Recreated on every CreatePrint call. Its keys BDate, BSeries, BNumber and SCode are passed
    ''' unchanged to the header, detail and maximum-return-quantity calls.
    ''' </summary>
    Dim ParamTable As Hashtable

#End Region

#Region "Properties"

    Public Property StoreCode() As Integer Implements Interfaces.IBillPrint.StoreCode
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
        Get
            Return Print_StoreCode
        End Get
    End Property

    Public Property TerminalNumber() As Integer Implements Interfaces.IBillPrint.TerminalNumber
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
        Get
            Return Print_TerminalNumber
        End Get
    End Property

    Public Property TransactionDate() As Date Implements Interfaces.IBillPrint.TransactionDate
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
        Get
            Return Print_TransactionDate
        End Get
    End Property

    Public Property TransactionNumber() As Integer Implements Interfaces.IBillPrint.TransactionNumber
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
        Get
            Return Print_TransactionNumber
        End Get
    End Property

    Public Property TransactionSeries() As String Implements Interfaces.IBillPrint.TransactionSeries
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
        Get
            Return Print_TransactionSeries
        End Get
    End Property

    Public Property Type() As String Implements Interfaces.IBillPrint.Type
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
        Get
            Return Print_Type
        End Get
    End Property

    Public Property FilePath() As String Implements Interfaces.IBillPrint.FilePath
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
        Get
            Return Print_FilePath
        End Get
    End Property

    Public Property Mode() As String Implements Interfaces.IBillPrint.Mode
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
        Get
            Return Print_Mode
        End Get
    End Property

#End Region

#Region "Constructors"

    ''' <summary>
    ''' No setup is done here. All state arrives through the properties before CreatePrint runs.
    ''' </summary>
    Public Sub New()


    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' Returns an RPrint4ValmeVio report whose item rows are bound to the "Product" table. Any
    ''' failure is rethrown as ApplicationException tagged with the ErrorCheck stage.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Interfaces.IBillPrint.CreatePrint

        ' This instance is replaced at parse time once the header XML passes its check.
        Dim MasterXmlDoc As New Xml.XmlDocument
        Dim DetailXmlDoc As Xml.XmlDocument
        Dim CustomerDetailsXmlDoc As Xml.XmlDocument
        ' Stays Nothing when StoreCode is 0. The store lookup is then skipped, and the
        ' SelectSingleNode call on it raises a NullReferenceException that is reported with ErrChk
        ' 4.
        Dim StoreDetailsXmlDoc As Xml.XmlDocument = Nothing

        Dim Trans As Common.DbDataAdapter = Nothing
        Dim StorebrandStr As StringBuilder = Nothing
        Dim CityStr As StringBuilder = Nothing
        Dim DeliveryCityStr As StringBuilder = Nothing
        Dim CustomerXMLNode As Xml.XmlNode
        Dim CustomerCode As String
        Dim BillHeaderXMLNode As Xml.XmlNode
        Dim StoreXMLNode As Xml.XmlNode
        Dim TransIDNo As Integer

        Dim CustomerDetailsXml As String
        Dim StoreDetailsXml As String
        Dim CopyHeaderDetailsXml As String
        Dim CopyDetailsXml As String

        Dim ValmeVioReport As RPrint4ValmeVio
        Dim DiscountTot As Double = 0
        Dim GrossTot As Double = 0
        Dim VATAmtTot As Double = 0
        Dim NetPayableTot As Double = 0
        Dim MRPTot As Double = 0
        Dim QtyTot As Integer = 0
        ' Used as a 0/1 flag that decides whether the contact address may overwrite the delivery
        ' labels.
        Dim HasDeliveryAddress As Integer = 0

        ' Records the last stage reached, and the Catch block appends it to the message. Several
        ' stages share a number (4, 12, 14, 15) and 10 is never set, so a value narrows a failure
        ' to a range of steps rather than one line.
        Dim ErrorCheck As UShort
        Try
            ParamTable = New Hashtable
            ErrorCheck = 1
            ' The connection is opened only when the helper returns one that is not already open.
            ' The same open connection serves the header, detail and max-quantity calls.
            Con = GetConnection()
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)

            ' Both calls receive the same connection, the same parameter table and the same
            ' trailing argument 2. Each returns a string that is treated as XML only if it passes
            ' the check below.
            CopyHeaderDetailsXml = GetBillCopyHeader4Print(Con, ParamTable, 2)
            CopyDetailsXml = GetBillCopyDetail4Print(Con, ParamTable, 2)

            ErrorCheck = 2

            ' A result without "<BillInfo>" is taken as error text. It is thrown with the
            ' procedure name appended, and the Catch block then wraps it again with ErrChk 2.
            If CopyHeaderDetailsXml.Contains("<BillInfo>") Then
                MasterXmlDoc = New Xml.XmlDocument
                MasterXmlDoc.LoadXml(CopyHeaderDetailsXml)
            Else
                Throw New ApplicationException(CopyHeaderDetailsXml & " - ssp_BillCopyHeader4Print")
            End If
            If CopyDetailsXml.Contains("<BillInfo>") Then
                DetailXmlDoc = New Xml.XmlDocument
                DetailXmlDoc.LoadXml(CopyDetailsXml)
            Else
                Throw New ApplicationException(CopyDetailsXml & " - ssp_BillCopyDetail4Print")
            End If

            ErrorCheck = 3

            ' Comparing an Integer with Nothing compares it with 0, so a store code of 0 skips the
            ' store lookup.
            If StoreCode <> Nothing Then
                StoreDetailsXml = GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", CStr(StoreCode))
                If StoreDetailsXml.Contains("<StoreDetails>") Then
                    StoreDetailsXmlDoc = New Xml.XmlDocument
                    StoreDetailsXmlDoc.LoadXml(StoreDetailsXml)
                Else
                    Throw New ApplicationException(StoreDetailsXml & " - ssp_GetStoreDetails4PrintOut")
                End If

            End If

            ErrorCheck = 4

            ' Both XPath expressions are absolute, so starting from DocumentElement does not
            ' change which node is found. If no node matches, the later attribute reads fail with
            ' a NullReferenceException.
            StoreXMLNode = StoreDetailsXmlDoc.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            BillHeaderXMLNode = MasterXmlDoc.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")
            ' TransId later decides whether the captions switch to a credit note. CInt throws on a
            ' non-numeric value, which is reported as ErrChk 4.
            TransIDNo = CInt(BillHeaderXMLNode.Attributes("TransId").Value)

            ErrorCheck = 4
            CustomerCode = BillHeaderXMLNode.Attributes("CustomerCode").Value

            ' And does not short-circuit, so all three tests run. A code of "" or "0" is handled
            ' like having no customer.
            If CustomerCode <> "" And CustomerCode <> "0" And CustomerCode IsNot Nothing Then
                CustomerDetailsXml = GetResult4StoredProcedure("ssp_GetCustomerDetails4PrintOut", CustomerCode)
                If CustomerDetailsXml.Contains("<CustomerDetails>") Then
                    CustomerDetailsXmlDoc = New Xml.XmlDocument
                    CustomerDetailsXmlDoc.LoadXml(CustomerDetailsXml)
                Else
                    Throw New ApplicationException(CustomerDetailsXml & " - ssp_GetCustomerDetails4PrintOut")
                End If
                CustomerXMLNode = CustomerDetailsXmlDoc.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")
            Else
                ' This placeholder gives every attribute read below an empty value instead of a
                ' missing attribute, because reading Value on a missing attribute would throw.
                ' With it, the TIN, DL, address and phone checks all see "" and leave the report's
                ' labels as they are.
                CustomerDetailsXml = "<CustomerDetails><Customer CustomerNameCode='' CustomerCode='' CustomerName='' GenderName='' CustomerGroupName='' AlternateCode='' CAAddress1='' CAAddress2='' CAAddress3='' CAPinCode='' CAAreaName='' CACityName='' CAStateName='' CountryName='' CALandLine='' CAMobile='' CAFax='' CAEmail='' CARemarks='' DLNumber='' DLNumber2='' CSTNumber='' TINNumber='' BankName='' TransportName='' DocByName='' AgentName='' BAAddress1='' BAAddress2='' BAAddress3='' BAPinCode='' BACity='' BAMobile='' DAAddressOption='' DAAddress1='' DAAddress2='' DAAddress3='' DACity='' DAPinCode='' DALandLine='' DAMobile='' CreditDays='' PaymentTerms='' ClosingBalance='' CACity='' BACityName='' DACityName=''/></CustomerDetails>"
                CustomerDetailsXmlDoc = New Xml.XmlDocument
                CustomerDetailsXmlDoc.LoadXml(CustomerDetailsXml)
            End If

            ErrorCheck = 5

            ' To overcome null DataBindings for invisible Cell.
            CustomerXMLNode = CustomerDetailsXmlDoc.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")

            ' The item XML is parsed a second time, now into a DataSet. ReadXml infers tables from
            ' element names, so a "Product" table exists only if the XML has Product elements;
            ' naming the DataSet "Product" does not create it. Without that table, the totals loop
            ' fails with ErrChk 13.
            Dim strrdr As New StringReader(CopyDetailsXml)
            Dim data As New DataSet("Product")
            data.ReadXml(strrdr)

            ValmeVioReport = New RPrint4ValmeVio

            ErrorCheck = 6
            ' The store's TIN, CST and DL numbers go into the cells named cellCus.
            ValmeVioReport.cellCusTinNo.Text = StoreXMLNode.Attributes("TINNumber").Value
            ValmeVioReport.cellCusCSTNo.Text = StoreXMLNode.Attributes("CSTNumber").Value
            ValmeVioReport.cellCusDLNumber.Text = StoreXMLNode.Attributes("DLNumber").Value

            ErrorCheck = 7
            ' The text is built as the brand name, then each non-empty Address line, each followed
            ' by "," and a line break. The city comes last. Example: brand "B", Address1 "1 Main
            ' St", Address2 and Address3 empty, CityName "Town", Pincode "600001" gives "B," +
            ' CRLF + "1 Main St," + CRLF + "Town - 600001.".
            StorebrandStr = New StringBuilder
            StorebrandStr.Append(StoreXMLNode.Attributes("StoreBrandName").Value & "," & vbCrLf)

            If StoreXMLNode.Attributes("Address1").Value <> "" Then
                StorebrandStr.Append(StoreXMLNode.Attributes("Address1").Value & "," & vbCrLf)
            End If

            If StoreXMLNode.Attributes("Address2").Value <> "" Then
                StorebrandStr.Append(StoreXMLNode.Attributes("Address2").Value & "," & vbCrLf)
            End If

            ErrorCheck = 8
            If StoreXMLNode.Attributes("Address3").Value <> "" Then
                StorebrandStr.Append(StoreXMLNode.Attributes("Address3").Value & "," & vbCrLf)
            End If

            ' The " - " separator and closing period appear only when both the city and the
            ' pincode are non-empty. Otherwise only the city name is appended, which may be "".
            If StoreXMLNode.Attributes("CityName").Value <> "" And StoreXMLNode.Attributes("Pincode").Value <> "" Then
                StorebrandStr.Append(StoreXMLNode.Attributes("CityName").Value & " - " & StoreXMLNode.Attributes("Pincode").Value & ".")
            Else
                StorebrandStr.Append(StoreXMLNode.Attributes("CityName").Value)
            End If
            ErrorCheck = 9
            ValmeVioReport.lblStrBrandName.Text = StorebrandStr.ToString()
            ' MapPath resolves the app-rooted path against the current request, so this step needs
            ' HttpContext.Current. The declaration text is loaded only when the file exists;
            ' otherwise the label keeps its designer content.
            If IO.File.Exists(HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/Declaration.rtf")) Then
                ValmeVioReport.lblDeclaration.LoadFile(HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/Declaration.rtf"))
            End If

            CityStr = New StringBuilder()
            DeliveryCityStr = New StringBuilder()

            ErrorCheck = 11

            ValmeVioReport.lblCusName.Text = CustomerXMLNode.Attributes("CustomerName").Value
            ValmeVioReport.lblDAName.Text = CustomerXMLNode.Attributes("CustomerName").Value
            ' The header's AdditionalInformation is appended after two spaces to whatever text
            ' lblPoNo already has from the report design.
            ValmeVioReport.lblPoNo.Text = ValmeVioReport.lblPoNo.Text & "  " & BillHeaderXMLNode.Attributes("AdditionalInformation").Value
            If CustomerXMLNode.Attributes("TINNumber").Value <> "" Then
                ValmeVioReport.lblDTIN.Text = CustomerXMLNode.Attributes("TINNumber").Value
                ValmeVioReport.lblBTIN.Text = CustomerXMLNode.Attributes("TINNumber").Value
            End If
            If CustomerXMLNode.Attributes("DLNumber").Value <> "" Then
                ValmeVioReport.lblDDLNumber.Text = CustomerXMLNode.Attributes("DLNumber").Value
                ValmeVioReport.lblBDLNumber.Text = CustomerXMLNode.Attributes("DLNumber").Value
            End If

            ErrorCheck = 12

            ' HasDeliveryAddress becomes 1 only when a delivery address line exists. While it stays 0,
            ' the contact address (CA) also fills the delivery labels.
            If CustomerXMLNode.Attributes("DAAddress1").Value <> "" Then
                HasDeliveryAddress = 1
                ValmeVioReport.lblDAadd1.Text = CustomerXMLNode.Attributes("DAAddress1").Value
                If CustomerXMLNode.Attributes("DAAddress2").Value <> "" Then
                    ValmeVioReport.lblDAadd2.Text = CustomerXMLNode.Attributes("DAAddress2").Value
                End If
                If CustomerXMLNode.Attributes("DAAddress3").Value <> "" Then
                    ValmeVioReport.lblDAadd3.Text = CustomerXMLNode.Attributes("DAAddress3").Value
                End If
                ' The city text is built from the DACityName and DAPinCode values, joined by " - "
                ' only when both tested fields are non-empty. It is then added to the third
                ' delivery line after a comma. Example: an empty DAAddress3, DACityName "Town" and
                ' DAPinCode "600001" give the line ",Town - 600001".
                If CustomerXMLNode.Attributes("DACity").Value <> "" And CustomerXMLNode.Attributes("DAPinCode").Value <> "" Then

                    DeliveryCityStr.Append(CustomerXMLNode.Attributes("DACityName").Value & " - " & CustomerXMLNode.Attributes("DAPinCode").Value)

                Else

                    DeliveryCityStr.Append(CustomerXMLNode.Attributes("DACityName").Value)

                End If
                If DeliveryCityStr.ToString() <> "" Then
                    ValmeVioReport.lblDAadd3.Text = ValmeVioReport.lblDAadd3.Text & "," & DeliveryCityStr.ToString()
                End If
            End If

            If CustomerXMLNode.Attributes("CAAddress1").Value <> "" Then
                ValmeVioReport.lblBAadd1.Text = CustomerXMLNode.Attributes("CAAddress1").Value
                If HasDeliveryAddress = 0 Then
                    ValmeVioReport.lblDAadd1.Text = CustomerXMLNode.Attributes("CAAddress1").Value
                End If

                If CustomerXMLNode.Attributes("CAAddress2").Value <> "" Then
                    If HasDeliveryAddress = 0 Then
                        ValmeVioReport.lblDAadd2.Text = CustomerXMLNode.Attributes("CAAddress2").Value
                    End If
                    ValmeVioReport.lblBAadd2.Text = CustomerXMLNode.Attributes("CAAddress2").Value
                End If
                If CustomerXMLNode.Attributes("CAAddress3").Value <> "" Then
                    If HasDeliveryAddress = 0 Then
                        ValmeVioReport.lblDAadd3.Text = CustomerXMLNode.Attributes("CAAddress3").Value
                    End If
                    ValmeVioReport.lblBAadd3.Text = CustomerXMLNode.Attributes("CAAddress3").Value
                End If
                ' This follows the same city rule as the delivery address. The result is appended
                ' after a comma to the billing third line, and to the delivery third line when
                ' there is no delivery address.
                If CustomerXMLNode.Attributes("CACityName").Value <> "" And CustomerXMLNode.Attributes("CAPinCode").Value <> "" Then
                    CityStr.Append(CustomerXMLNode.Attributes("CACityName").Value & " - " & CustomerXMLNode.Attributes("CAPinCode").Value)
                Else
                    CityStr.Append(CustomerXMLNode.Attributes("CACityName").Value)
                End If
                If CityStr.ToString() <> "" Then
                    ValmeVioReport.lblBAadd3.Text = ValmeVioReport.lblBAadd3.Text & "," & CityStr.ToString()
                    If HasDeliveryAddress = 0 Then
                        ValmeVioReport.lblDAadd3.Text = ValmeVioReport.lblDAadd3.Text & "," & CityStr.ToString()
                    End If
                End If
            End If

            ErrorCheck = 12
            ' DALandLine is preferred for the delivery phone. CALandLine fills it only when
            ' DALandLine is empty, and it always fills the billing phone when it is present.
            If CustomerXMLNode.Attributes("DALandLine").Value <> "" Then
                ValmeVioReport.lblDStrPhoneNo.Text = CustomerXMLNode.Attributes("DALandLine").Value
            End If

            If CustomerXMLNode.Attributes("CALandLine").Value <> "" Then
                ValmeVioReport.lblBStrPhoneNo.Text = CustomerXMLNode.Attributes("CALandLine").Value
                If CustomerXMLNode.Attributes("DALandLine").Value = "" Then
                    ValmeVioReport.lblDStrPhoneNo.Text = CustomerXMLNode.Attributes("CALandLine").Value
                End If
            End If

            ErrorCheck = 13
            ' The series and the number are joined with no separator. For example, series "AB" and
            ' number 123 give "AB123".
            ValmeVioReport.lblInvNo.Text = Print_TransactionSeries & CStr(Print_TransactionNumber)
            ValmeVioReport.lblDate.Text = BillHeaderXMLNode.Attributes("BillDate").Value & " " & BillHeaderXMLNode.Attributes("BillTime").Value

            ' calculating total

            For Each row As DataRow In data.Tables("Product").Rows
                DiscountTot = DiscountTot + Xml.XmlConvert.ToDouble(CStr(row("PdiscountAmt")))
                GrossTot = GrossTot + Xml.XmlConvert.ToDouble(CStr(row("GrossAmount")))
                VATAmtTot = VATAmtTot + Xml.XmlConvert.ToDouble(CStr(row("TaxAmount")))
                NetPayableTot = NetPayableTot + Xml.XmlConvert.ToDouble(CStr(row("TransactionAmount")))
                MRPTot = MRPTot + Xml.XmlConvert.ToDouble(CStr(row("MRPTotal")))
                QtyTot = QtyTot + CInt(row("Quantity"))
            Next
            ' Format with "FIXED" shows two decimals. For example, gross amounts "100.5" and "20"
            ' sum to 120.5 and display as "120.50".
            ValmeVioReport.lblGross.Text = Format(GrossTot, "FIXED")
            ValmeVioReport.lblQty.Text = CStr(QtyTot)
            ValmeVioReport.lblTMRP.Text = Format(MRPTot, "FIXED")
            ValmeVioReport.lblInvAmt.Text = Format(NetPayableTot, "FIXED")
            ValmeVioReport.lblVAmt.Text = Format(VATAmtTot, "FIXED")
            ValmeVioReport.lblDAmt.Text = Format(DiscountTot, "FIXED")

            ErrorCheck = 14
            ' The description column is cut to its first 15 characters, and Left returns shorter
            ' values whole. Each row's AcceptChanges keeps the edit from leaving the rows marked
            ' as modified.
            For Each row As DataRow In data.Tables("Product").Rows
                row.BeginEdit()
                row("AlternateProductCodes") = Left(CStr(row("AlternateProductCodes")), 15)
                row.EndEdit()
                row.AcceptChanges()
            Next

            ErrorCheck = 14
            data.Tables("Product").AcceptChanges()
            data.AcceptChanges()

            ErrorCheck = 14

            ' TransId 2 switches the report title to "Credit Note" and the amount caption to "CRN
            ' Amt". Any other value keeps the designer captions.
            If TransIDNo = 2 Then
                ValmeVioReport.lblHeader.Text = "Credit Note"
            End If

            If TransIDNo = 2 Then
                ValmeVioReport.InValueCaption.Text = "CRN Amt"
            End If

            ErrorCheck = 14
            ' Setting DataSource and DataMember makes the report repeat its detail band once per
            ' Product row. This is the same table whose totals were summed above.
            ValmeVioReport.DataSource = data
            ValmeVioReport.DataMember = "Product"

            ErrorCheck = 14
            data.Tables(0).Columns.Add("ReferencenumberAndSeries")

            ErrorCheck = 15

            ' Each binding path has the form "Product.<column>" against the whole DataSet, so it
            ' resolves to the Product table set as DataMember.
            ValmeVioReport.cellBarCode.DataBindings.Add("Text", data, "Product.EANCode")
            ValmeVioReport.cellDesc.DataBindings.Add("Text", data, "Product.AlternateProductCodes")
            ValmeVioReport.cellColor.DataBindings.Add("Text", data, "Product.Color")
            ValmeVioReport.cellQty.DataBindings.Add("Text", data, "Product.Quantity")
            ValmeVioReport.cellMRP.DataBindings.Add("Text", data, "Product.MRP")
            ValmeVioReport.cellTMRP.DataBindings.Add("Text", data, "Product.MRPTotal")
            ValmeVioReport.cellDAmt.DataBindings.Add("Text", data, "Product.PDiscountAmt")
            ValmeVioReport.cellGross.DataBindings.Add("Text", data, "Product.GrossAmount")
            ValmeVioReport.cellVATP.DataBindings.Add("Text", data, "Product.Tax")
            ValmeVioReport.cellVATAmt.DataBindings.Add("Text", data, "Product.TaxAmount")
            ValmeVioReport.cellAmt.DataBindings.Add("Text", data, "Product.TransactionAmount")
            ValmeVioReport.cellNewUINNo.DataBindings.Add("Text", data, "Product.NewUINNo")
            ValmeVioReport.cellOldUINNo.DataBindings.Add("Text", data, "Product.OldUINNo")
            ValmeVioReport.cellNewArticleCode.DataBindings.Add("Text", data, "Product.NewArticleCode")
            ValmeVioReport.cellOldArticleCode.DataBindings.Add("Text", data, "Product.OldArticleCode")

            ErrorCheck = 15

            ValmeVioReport.cellRefRcp.DataBindings.Add("Text", data, "Product.RefSeriesandNum")
            ErrorCheck = 15
            Dim sMaxRetOrderQty As String = ""
            ' This receives the same connection and parameter table as the header and detail
            ' calls. Its output comes back in sMaxRetOrderQty, which is used only in the step
            ' below.
            Call GetResult4StoreProc(Con, "ssp_GetMaxRetQty4WSR", ParamTable, Nothing, sMaxRetOrderQty, Nothing)

            ErrorCheck = 15
            ' lblPoNo ends with the AdditionalInformation value or, when that is empty, with the
            ' stored-procedure value. In the empty case the text gains two spaces, then another
            ' two spaces, then that value.
            If BillHeaderXMLNode.Attributes("AdditionalInformation").Value = "" Then
                ValmeVioReport.lblPoNo.Text = ValmeVioReport.lblPoNo.Text & "  " & sMaxRetOrderQty
            End If

            ErrorCheck = 15

            Return ValmeVioReport

        Catch ex As Exception
            ' Every failure, including the ApplicationExceptions thrown above, is rewrapped. Only
            ' the message and the stage number are kept; the original exception type and stack are
            ' not passed on.
            Throw New ApplicationException(ex.Message & " ErrChk : " & ErrorCheck)
        Finally
            ' This runs after the Return as well, so the connection is already closed when the
            ' caller gets the report. The report depends only on the in-memory DataSet and the
            ' label texts.
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
            If Not Con Is Nothing Then
                Con.Close()
            End If
            If Not Cmd Is Nothing Then
                Cmd.Dispose()
            End If
            If Not Trans Is Nothing Then
                Trans.Dispose()
            End If
        End Try
    End Function

#End Region

End Class
