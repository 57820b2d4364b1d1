Option Strict Off
Option Explicit On

Partial Public Class tpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblIDCalcDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblIDCalcRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAutoLunch = New Global.System.Data.DataColumn("AutoLunch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunch)
            Me.columnAutoLunchTime = New Global.System.Data.DataColumn("AutoLunchTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchTime)
            Me.columnSnapToEnable = New Global.System.Data.DataColumn("SnapToEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnapToEnable)
            Me.columnOnTimeEnable = New Global.System.Data.DataColumn("OnTimeEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnTimeEnable)
            Me.columnPayrate = New Global.System.Data.DataColumn("Payrate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrate)
            Me.columnPayrollEnable = New Global.System.Data.DataColumn("PayrollEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollEnable)
            Me.columnWeekDefinition = New Global.System.Data.DataColumn("WeekDefinition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekDefinition)
            Me.columnPayCycle = New Global.System.Data.DataColumn("PayCycle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayCycle)
            Me.columnDayFirst = New Global.System.Data.DataColumn("DayFirst", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayFirst)
            Me.columnDayLast = New Global.System.Data.DataColumn("DayLast", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayLast)
            Me.columnTimePeriod = New Global.System.Data.DataColumn("TimePeriod", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimePeriod)
            Me.columnInBuffer = New Global.System.Data.DataColumn("InBuffer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInBuffer)
            Me.columnOutBuffer = New Global.System.Data.DataColumn("OutBuffer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutBuffer)
            Me.columnRoundingType = New Global.System.Data.DataColumn("RoundingType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundingType)
            Me.columnRoundingMinutes = New Global.System.Data.DataColumn("RoundingMinutes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundingMinutes)
            Me.columnDayBoundary = New Global.System.Data.DataColumn("DayBoundary", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayBoundary)
            Me.columnEnablePenalty = New Global.System.Data.DataColumn("EnablePenalty", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnablePenalty)
            Me.columnBreakTime = New Global.System.Data.DataColumn("BreakTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakTime)
            Me.columnExcessPenaltyTime = New Global.System.Data.DataColumn("ExcessPenaltyTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcessPenaltyTime)
            Me.columnidxPayClass = New Global.System.Data.DataColumn("idxPayClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxPayClass)
            Me.columnHourly = New Global.System.Data.DataColumn("Hourly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHourly)
            Me.columnSalaryFixed = New Global.System.Data.DataColumn("SalaryFixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalaryFixed)
            Me.columnSalaryHours = New Global.System.Data.DataColumn("SalaryHours", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalaryHours)
            Me.columnOTQualify = New Global.System.Data.DataColumn("OTQualify", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTQualify)
            Me.columnRate1Multiplier = New Global.System.Data.DataColumn("Rate1Multiplier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1Multiplier)
            Me.columnRate1DayEnable = New Global.System.Data.DataColumn("Rate1DayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1DayEnable)
            Me.columnRate1DayHours = New Global.System.Data.DataColumn("Rate1DayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1DayHours)
            Me.columnRate1WeekEnable = New Global.System.Data.DataColumn("Rate1WeekEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1WeekEnable)
            Me.columnRate1WeekHours = New Global.System.Data.DataColumn("Rate1WeekHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1WeekHours)
            Me.columnRate1HolidayEnable = New Global.System.Data.DataColumn("Rate1HolidayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1HolidayEnable)
            Me.columnRate1HolidayHours = New Global.System.Data.DataColumn("Rate1HolidayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1HolidayHours)
            Me.columnRate17thDayEnable = New Global.System.Data.DataColumn("Rate17thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate17thDayEnable)
            Me.columnRate17thDayHours = New Global.System.Data.DataColumn("Rate17thDayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate17thDayHours)
            Me.columnRate16thDayEnable = New Global.System.Data.DataColumn("Rate16thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate16thDayEnable)
            Me.columnRate16thDayHours = New Global.System.Data.DataColumn("Rate16thDayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate16thDayHours)
            Me.columnRate1SatEnable = New Global.System.Data.DataColumn("Rate1SatEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1SatEnable)
            Me.columnRate1SatHours = New Global.System.Data.DataColumn("Rate1SatHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1SatHours)
            Me.columnRate1SunEnable = New Global.System.Data.DataColumn("Rate1SunEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1SunEnable)
            Me.columnRate1SunHours = New Global.System.Data.DataColumn("Rate1SunHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate1SunHours)
            Me.columnRate2Multiplier = New Global.System.Data.DataColumn("Rate2Multiplier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2Multiplier)
            Me.columnRate2DayEnable = New Global.System.Data.DataColumn("Rate2DayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2DayEnable)
            Me.columnRate2DayHours = New Global.System.Data.DataColumn("Rate2DayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2DayHours)
            Me.columnRate2WeekEnable = New Global.System.Data.DataColumn("Rate2WeekEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2WeekEnable)
            Me.columnRate2WeekHours = New Global.System.Data.DataColumn("Rate2WeekHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2WeekHours)
            Me.columnRate2HolidayEnable = New Global.System.Data.DataColumn("Rate2HolidayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2HolidayEnable)
            Me.columnRate2HolidayHours = New Global.System.Data.DataColumn("Rate2HolidayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2HolidayHours)
            Me.columnRate27thDayEnable = New Global.System.Data.DataColumn("Rate27thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate27thDayEnable)
            Me.columnRate27thDayHours = New Global.System.Data.DataColumn("Rate27thDayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate27thDayHours)
            Me.columnRate26thDayEnable = New Global.System.Data.DataColumn("Rate26thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate26thDayEnable)
            Me.columnRate26thDayHours = New Global.System.Data.DataColumn("Rate26thDayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate26thDayHours)
            Me.columnRate2SatEnable = New Global.System.Data.DataColumn("Rate2SatEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2SatEnable)
            Me.columnRate2SatHours = New Global.System.Data.DataColumn("Rate2SatHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2SatHours)
            Me.columnRate2SunEnable = New Global.System.Data.DataColumn("Rate2SunEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2SunEnable)
            Me.columnRate2SunHours = New Global.System.Data.DataColumn("Rate2SunHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate2SunHours)
            Me.columnRate3Multiplier = New Global.System.Data.DataColumn("Rate3Multiplier", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3Multiplier)
            Me.columnRate3DayEnable = New Global.System.Data.DataColumn("Rate3DayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3DayEnable)
            Me.columnRate3DayHours = New Global.System.Data.DataColumn("Rate3DayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3DayHours)
            Me.columnRate3WeekEnable = New Global.System.Data.DataColumn("Rate3WeekEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3WeekEnable)
            Me.columnRate3WeekHours = New Global.System.Data.DataColumn("Rate3WeekHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3WeekHours)
            Me.columnRate3HolidayEnable = New Global.System.Data.DataColumn("Rate3HolidayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3HolidayEnable)
            Me.columnRate3HolidayHours = New Global.System.Data.DataColumn("Rate3HolidayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3HolidayHours)
            Me.columnRate37thDayEnable = New Global.System.Data.DataColumn("Rate37thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate37thDayEnable)
            Me.columnRate37thDayHours = New Global.System.Data.DataColumn("Rate37thDayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate37thDayHours)
            Me.columnRate36thDayEnable = New Global.System.Data.DataColumn("Rate36thDayEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate36thDayEnable)
            Me.columnRate36thDayHours = New Global.System.Data.DataColumn("Rate36thDayHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate36thDayHours)
            Me.columnRate3SatEnable = New Global.System.Data.DataColumn("Rate3SatEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3SatEnable)
            Me.columnRate3SatHours = New Global.System.Data.DataColumn("Rate3SatHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3SatHours)
            Me.columnRate3SunEnable = New Global.System.Data.DataColumn("Rate3SunEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3SunEnable)
            Me.columnRate3SunHours = New Global.System.Data.DataColumn("Rate3SunHours", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate3SunHours)
            Me.columnidxProfile = New Global.System.Data.DataColumn("idxProfile", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxProfile)
            Me.columnIdxID2 = New Global.System.Data.DataColumn("IdxID2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdxID2)
            Me.columnAutoLunchMinTime = New Global.System.Data.DataColumn("AutoLunchMinTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchMinTime)
            Me.columnAutoLunchMultiple = New Global.System.Data.DataColumn("AutoLunchMultiple", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoLunchMultiple)
            Me.columnAutoLunch.AllowDBNull = false
            Me.columnAutoLunchTime.AllowDBNull = false
            Me.columnSnapToEnable.AllowDBNull = false
            Me.columnOnTimeEnable.AllowDBNull = false
            Me.columnPayrate.AllowDBNull = false
            Me.columnPayrollEnable.AllowDBNull = false
            Me.columnPayCycle.MaxLength = 20
            Me.columnDayBoundary.AllowDBNull = false
            Me.columnEnablePenalty.AllowDBNull = false
            Me.columnBreakTime.AllowDBNull = false
            Me.columnExcessPenaltyTime.AllowDBNull = false
            Me.columnHourly.AllowDBNull = false
            Me.columnSalaryFixed.AllowDBNull = false
            Me.columnOTQualify.AllowDBNull = false
            Me.columnRate1Multiplier.AllowDBNull = false
            Me.columnRate1DayEnable.AllowDBNull = false
            Me.columnRate1DayHours.AllowDBNull = false
            Me.columnRate1WeekEnable.AllowDBNull = false
            Me.columnRate1WeekHours.AllowDBNull = false
            Me.columnRate1HolidayEnable.AllowDBNull = false
            Me.columnRate1HolidayHours.AllowDBNull = false
            Me.columnRate17thDayEnable.AllowDBNull = false
            Me.columnRate17thDayHours.AllowDBNull = false
            Me.columnRate16thDayEnable.AllowDBNull = false
            Me.columnRate16thDayHours.AllowDBNull = false
            Me.columnRate1SatEnable.AllowDBNull = false
            Me.columnRate1SatHours.AllowDBNull = false
            Me.columnRate1SunEnable.AllowDBNull = false
            Me.columnRate1SunHours.AllowDBNull = false
            Me.columnRate2Multiplier.AllowDBNull = false
            Me.columnRate2DayEnable.AllowDBNull = false
            Me.columnRate2DayHours.AllowDBNull = false
            Me.columnRate2WeekEnable.AllowDBNull = false
            Me.columnRate2WeekHours.AllowDBNull = false
            Me.columnRate2HolidayEnable.AllowDBNull = false
            Me.columnRate2HolidayHours.AllowDBNull = false
            Me.columnRate27thDayEnable.AllowDBNull = false
            Me.columnRate27thDayHours.AllowDBNull = false
            Me.columnRate26thDayEnable.AllowDBNull = false
            Me.columnRate26thDayHours.AllowDBNull = false
            Me.columnRate2SatEnable.AllowDBNull = false
            Me.columnRate2SatHours.AllowDBNull = false
            Me.columnRate2SunEnable.AllowDBNull = false
            Me.columnRate2SunHours.AllowDBNull = false
            Me.columnRate3Multiplier.AllowDBNull = false
            Me.columnRate3DayEnable.AllowDBNull = false
            Me.columnRate3DayHours.AllowDBNull = false
            Me.columnRate3WeekEnable.AllowDBNull = false
            Me.columnRate3WeekHours.AllowDBNull = false
            Me.columnRate3HolidayEnable.AllowDBNull = false
            Me.columnRate3HolidayHours.AllowDBNull = false
            Me.columnRate37thDayEnable.AllowDBNull = false
            Me.columnRate37thDayHours.AllowDBNull = false
            Me.columnRate36thDayEnable.AllowDBNull = false
            Me.columnRate36thDayHours.AllowDBNull = false
            Me.columnRate3SatEnable.AllowDBNull = false
            Me.columnRate3SatHours.AllowDBNull = false
            Me.columnRate3SunEnable.AllowDBNull = false
            Me.columnRate3SunHours.AllowDBNull = false
            Me.columnIdxID2.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewtblIDCalcRow() As tblIDCalcRow
            Return CType(Me.NewRow,tblIDCalcRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblIDCalcRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblIDCalcRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblIDCalcRowChangedEvent) Is Nothing) Then
                RaiseEvent tblIDCalcRowChanged(Me, New tblIDCalcRowChangeEvent(CType(e.Row,tblIDCalcRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblIDCalcRowChangingEvent) Is Nothing) Then
                RaiseEvent tblIDCalcRowChanging(Me, New tblIDCalcRowChangeEvent(CType(e.Row,tblIDCalcRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblIDCalcRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblIDCalcRowDeleted(Me, New tblIDCalcRowChangeEvent(CType(e.Row,tblIDCalcRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblIDCalcRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblIDCalcRowDeleting(Me, New tblIDCalcRowChangeEvent(CType(e.Row,tblIDCalcRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovetblIDCalcRow(ByVal row As tblIDCalcRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As tpDataSet = New tpDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblIDCalcDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class tblPayTypeQualifyListDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayTypeQualifyListRow)
        
        Private columnIdxPayTypeQualifyList As Global.System.Data.DataColumn
        
        Private columnidxTransType As Global.System.Data.DataColumn
        
        Private columnidxPayClass As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPayTypeQualifyList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdxPayTypeQualifyListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdxPayTypeQualifyList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxTransTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxTransType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idxPayClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxPayClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblPayTypeQualifyListRow
            Get
                Return CType(Me.Rows(index),tblPayTypeQualifyListRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblPayTypeQualifyListRowChanging As tblPayTypeQualifyListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblPayTypeQualifyListRowChanged As tblPayTypeQualifyListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblPayTypeQualifyListRowDeleting As tblPayTypeQualifyListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblPayTypeQualifyListRowDeleted As tblPayTypeQualifyListRowChangeEventHandler
        
    End Class
    
End Class
