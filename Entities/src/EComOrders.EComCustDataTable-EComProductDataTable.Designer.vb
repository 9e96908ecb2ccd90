Option Strict Off
Option Explicit On

Partial Public Class EComOrders
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EComCustDataTable
        Inherits Global.System.Data.TypedTableBase(Of EComCustRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBillID = MyBase.Columns("BillID")
            Me.columnSal = MyBase.Columns("Sal")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnMI = MyBase.Columns("MI")
            Me.columnBillAddress = MyBase.Columns("BillAddress")
            Me.columnBillCity = MyBase.Columns("BillCity")
            Me.columnBillZip = MyBase.Columns("BillZip")
            Me.columnBillCountry = MyBase.Columns("BillCountry")
            Me.columnBillState = MyBase.Columns("BillState")
            Me.columnPhone1 = MyBase.Columns("Phone1")
            Me.columnPhone2 = MyBase.Columns("Phone2")
            Me.columnWorkPhone = MyBase.Columns("WorkPhone")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity2 = MyBase.Columns("City2")
            Me.columnZip2 = MyBase.Columns("Zip2")
            Me.columnCountry2 = MyBase.Columns("Country2")
            Me.columnState2 = MyBase.Columns("State2")
            Me.columnAmountToBill = MyBase.Columns("AmountToBill")
            Me.columnEmail1 = MyBase.Columns("Email1")
            Me.columnEmail2 = MyBase.Columns("Email2")
            Me.columnCardName = MyBase.Columns("CardName")
            Me.columnCCExpire = MyBase.Columns("CCExpire")
            Me.columnCardNum = MyBase.Columns("CardNum")
            Me.columnBillIt = MyBase.Columns("BillIt")
            Me.columnNameOnCard = MyBase.Columns("NameOnCard")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnCCVerify = MyBase.Columns("CCVerify")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnNewOrder = MyBase.Columns("NewOrder")
            Me.columnBillSuite = MyBase.Columns("BillSuite")
            Me.columnSuite2 = MyBase.Columns("Suite2")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnRespCode = MyBase.Columns("RespCode")
            Me.columnRespText = MyBase.Columns("RespText")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnCity1 = MyBase.Columns("City1")
            Me.columnZip1 = MyBase.Columns("Zip1")
            Me.columnState1 = MyBase.Columns("State1")
            Me.columnSuite1 = MyBase.Columns("Suite1")
            Me.columnTransType = MyBase.Columns("TransType")
            Me.columnSource2 = MyBase.Columns("Source2")
            Me.columnWhatTable = MyBase.Columns("WhatTable")
            Me.columnCheckNum = MyBase.Columns("CheckNum")
            Me.columnAuthCode = MyBase.Columns("AuthCode")
            Me.columnCountry1 = MyBase.Columns("Country1")
            Me.columnOriginalRef = MyBase.Columns("OriginalRef")
            Me.columnCurrentRef = MyBase.Columns("CurrentRef")
            Me.columnTotalViews = MyBase.Columns("TotalViews")
            Me.columnDateBilled = MyBase.Columns("DateBilled")
            Me.columnSendRec = MyBase.Columns("SendRec")
            Me.columnIsWebOrder = MyBase.Columns("IsWebOrder")
            Me.columnInvoiceNum = MyBase.Columns("InvoiceNum")
            Me.columnWholeNameMatch = MyBase.Columns("WholeNameMatch")
            Me.columnBillCityMatch = MyBase.Columns("BillCityMatch")
            Me.columnBillAddressMatch = MyBase.Columns("BillAddressMatch")
            Me.columnBillZipMatch = MyBase.Columns("BillZipMatch")
            Me.columnCCNumMatch = MyBase.Columns("CCNumMatch")
            Me.columnPhone1Match = MyBase.Columns("Phone1Match")
            Me.columnBillingComment = MyBase.Columns("BillingComment")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnReferenceNum = MyBase.Columns("ReferenceNum")
            Me.columnPassWord = MyBase.Columns("PassWord")
            Me.columnLookedAt = MyBase.Columns("LookedAt")
            Me.columnAdID = MyBase.Columns("AdID")
            Me.columnWhenLookedAt = MyBase.Columns("WhenLookedAt")
            Me.columnCIDCode = MyBase.Columns("CIDCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBillID = New Global.System.Data.DataColumn("BillID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillID)
            Me.columnSal = New Global.System.Data.DataColumn("Sal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSal)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnMI = New Global.System.Data.DataColumn("MI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMI)
            Me.columnBillAddress = New Global.System.Data.DataColumn("BillAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAddress)
            Me.columnBillCity = New Global.System.Data.DataColumn("BillCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCity)
            Me.columnBillZip = New Global.System.Data.DataColumn("BillZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillZip)
            Me.columnBillCountry = New Global.System.Data.DataColumn("BillCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCountry)
            Me.columnBillState = New Global.System.Data.DataColumn("BillState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillState)
            Me.columnPhone1 = New Global.System.Data.DataColumn("Phone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone1)
            Me.columnPhone2 = New Global.System.Data.DataColumn("Phone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone2)
            Me.columnWorkPhone = New Global.System.Data.DataColumn("WorkPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkPhone)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity2 = New Global.System.Data.DataColumn("City2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity2)
            Me.columnZip2 = New Global.System.Data.DataColumn("Zip2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip2)
            Me.columnCountry2 = New Global.System.Data.DataColumn("Country2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry2)
            Me.columnState2 = New Global.System.Data.DataColumn("State2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState2)
            Me.columnAmountToBill = New Global.System.Data.DataColumn("AmountToBill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountToBill)
            Me.columnEmail1 = New Global.System.Data.DataColumn("Email1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail1)
            Me.columnEmail2 = New Global.System.Data.DataColumn("Email2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail2)
            Me.columnCardName = New Global.System.Data.DataColumn("CardName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardName)
            Me.columnCCExpire = New Global.System.Data.DataColumn("CCExpire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCExpire)
            Me.columnCardNum = New Global.System.Data.DataColumn("CardNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNum)
            Me.columnBillIt = New Global.System.Data.DataColumn("BillIt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillIt)
            Me.columnNameOnCard = New Global.System.Data.DataColumn("NameOnCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameOnCard)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnCCVerify = New Global.System.Data.DataColumn("CCVerify", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCVerify)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnNewOrder = New Global.System.Data.DataColumn("NewOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewOrder)
            Me.columnBillSuite = New Global.System.Data.DataColumn("BillSuite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillSuite)
            Me.columnSuite2 = New Global.System.Data.DataColumn("Suite2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuite2)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnRespCode = New Global.System.Data.DataColumn("RespCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespCode)
            Me.columnRespText = New Global.System.Data.DataColumn("RespText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespText)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnCity1 = New Global.System.Data.DataColumn("City1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity1)
            Me.columnZip1 = New Global.System.Data.DataColumn("Zip1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip1)
            Me.columnState1 = New Global.System.Data.DataColumn("State1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState1)
            Me.columnSuite1 = New Global.System.Data.DataColumn("Suite1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuite1)
            Me.columnTransType = New Global.System.Data.DataColumn("TransType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransType)
            Me.columnSource2 = New Global.System.Data.DataColumn("Source2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource2)
            Me.columnWhatTable = New Global.System.Data.DataColumn("WhatTable", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatTable)
            Me.columnCheckNum = New Global.System.Data.DataColumn("CheckNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckNum)
            Me.columnAuthCode = New Global.System.Data.DataColumn("AuthCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthCode)
            Me.columnCountry1 = New Global.System.Data.DataColumn("Country1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry1)
            Me.columnOriginalRef = New Global.System.Data.DataColumn("OriginalRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalRef)
            Me.columnCurrentRef = New Global.System.Data.DataColumn("CurrentRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentRef)
            Me.columnTotalViews = New Global.System.Data.DataColumn("TotalViews", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalViews)
            Me.columnDateBilled = New Global.System.Data.DataColumn("DateBilled", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateBilled)
            Me.columnSendRec = New Global.System.Data.DataColumn("SendRec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSendRec)
            Me.columnIsWebOrder = New Global.System.Data.DataColumn("IsWebOrder", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWebOrder)
            Me.columnInvoiceNum = New Global.System.Data.DataColumn("InvoiceNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNum)
            Me.columnWholeNameMatch = New Global.System.Data.DataColumn("WholeNameMatch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWholeNameMatch)
            Me.columnBillCityMatch = New Global.System.Data.DataColumn("BillCityMatch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCityMatch)
            Me.columnBillAddressMatch = New Global.System.Data.DataColumn("BillAddressMatch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAddressMatch)
            Me.columnBillZipMatch = New Global.System.Data.DataColumn("BillZipMatch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillZipMatch)
            Me.columnCCNumMatch = New Global.System.Data.DataColumn("CCNumMatch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCNumMatch)
            Me.columnPhone1Match = New Global.System.Data.DataColumn("Phone1Match", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone1Match)
            Me.columnBillingComment = New Global.System.Data.DataColumn("BillingComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingComment)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnReferenceNum = New Global.System.Data.DataColumn("ReferenceNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNum)
            Me.columnPassWord = New Global.System.Data.DataColumn("PassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassWord)
            Me.columnLookedAt = New Global.System.Data.DataColumn("LookedAt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLookedAt)
            Me.columnAdID = New Global.System.Data.DataColumn("AdID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdID)
            Me.columnWhenLookedAt = New Global.System.Data.DataColumn("WhenLookedAt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhenLookedAt)
            Me.columnCIDCode = New Global.System.Data.DataColumn("CIDCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIDCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBillID}, true))
            Me.columnBillID.AutoIncrement = true
            Me.columnBillID.AllowDBNull = false
            Me.columnBillID.ReadOnly = true
            Me.columnBillID.Unique = true
            Me.columnSal.MaxLength = 5
            Me.columnFirstName.MaxLength = 50
            Me.columnLastName.MaxLength = 50
            Me.columnMI.MaxLength = 10
            Me.columnBillAddress.MaxLength = 200
            Me.columnBillCity.MaxLength = 50
            Me.columnBillZip.MaxLength = 15
            Me.columnBillCountry.MaxLength = 20
            Me.columnBillState.MaxLength = 10
            Me.columnPhone1.MaxLength = 50
            Me.columnPhone2.MaxLength = 50
            Me.columnWorkPhone.MaxLength = 50
            Me.columnAddress2.MaxLength = 200
            Me.columnCity2.MaxLength = 50
            Me.columnZip2.MaxLength = 10
            Me.columnCountry2.MaxLength = 30
            Me.columnState2.MaxLength = 10
            Me.columnEmail1.MaxLength = 50
            Me.columnEmail2.MaxLength = 50
            Me.columnCardName.MaxLength = 40
            Me.columnCCExpire.MaxLength = 10
            Me.columnCardNum.MaxLength = 80
            Me.columnBillIt.AllowDBNull = false
            Me.columnBillIt.MaxLength = 3
            Me.columnNameOnCard.MaxLength = 150
            Me.columnCompany.MaxLength = 70
            Me.columnCCVerify.MaxLength = 50
            Me.columnComments.MaxLength = 200
            Me.columnNewOrder.AllowDBNull = false
            Me.columnNewOrder.MaxLength = 3
            Me.columnBillSuite.MaxLength = 30
            Me.columnSuite2.MaxLength = 50
            Me.columnUserName.MaxLength = 50
            Me.columnSerialNumber.MaxLength = 14
            Me.columnSource.MaxLength = 50
            Me.columnRespCode.MaxLength = 2
            Me.columnRespText.MaxLength = 100
            Me.columnAddress1.MaxLength = 100
            Me.columnCity1.MaxLength = 50
            Me.columnZip1.MaxLength = 15
            Me.columnState1.MaxLength = 10
            Me.columnSuite1.MaxLength = 30
            Me.columnTransType.MaxLength = 2
            Me.columnSource2.MaxLength = 50
            Me.columnCheckNum.MaxLength = 25
            Me.columnAuthCode.MaxLength = 50
            Me.columnCountry1.MaxLength = 20
            Me.columnOriginalRef.MaxLength = 50
            Me.columnCurrentRef.MaxLength = 50
            Me.columnTotalViews.MaxLength = 5
            Me.columnSendRec.AllowDBNull = false
            Me.columnInvoiceNum.MaxLength = 30
            Me.columnBillingComment.MaxLength = 4000
            Me.columnTaxRate.MaxLength = 8
            Me.columnReferenceNum.MaxLength = 50
            Me.columnPassWord.MaxLength = 15
            Me.columnLookedAt.AllowDBNull = false
            Me.columnAdID.MaxLength = 50
            Me.columnCIDCode.AllowDBNull = false
            Me.columnCIDCode.MaxLength = 80
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEComCustRow() As EComCustRow
            Return CType(Me.NewRow,EComCustRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EComCustRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EComCustRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EComCustRowChanged(Me, New EComCustRowChangeEvent(CType(e.Row,EComCustRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EComCustRowChanging(Me, New EComCustRowChangeEvent(CType(e.Row,EComCustRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EComCustRowDeleted(Me, New EComCustRowChangeEvent(CType(e.Row,EComCustRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EComCustRowDeleting(Me, New EComCustRowChangeEvent(CType(e.Row,EComCustRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEComCustRow(ByVal row As EComCustRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EComOrders = New EComOrders()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EComCustDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EComProductDataTable
        Inherits Global.System.Data.TypedTableBase(Of EComProductRow)
        
        Private columnIDKey As Global.System.Data.DataColumn
        
        Private columnBillID As Global.System.Data.DataColumn
        
        Private columnProductType As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnExpireDate As Global.System.Data.DataColumn
        
        Private columnPaymentFrequency As Global.System.Data.DataColumn
        
        Private columnPaymentType As Global.System.Data.DataColumn
        
        Private columnProductPrice As Global.System.Data.DataColumn
        
        Private columnCurrentProductID As Global.System.Data.DataColumn
        
        Private columnOrderTypeID As Global.System.Data.DataColumn
        
        Private columnIDForEdit As Global.System.Data.DataColumn
        
        Private columnBillFor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EComProduct"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDKey
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EComProductRowChanging As EComProductRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EComProductRowChanged As EComProductRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EComProductRowDeleting As EComProductRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EComProductRowDeleted As EComProductRowChangeEventHandler
        
    End Class
    
End Class
