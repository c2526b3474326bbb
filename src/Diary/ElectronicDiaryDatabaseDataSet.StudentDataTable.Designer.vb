Option Strict Off
Option Explicit On

Namespace diary
Partial Public Class ElectronicDiaryDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Student_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Student_DataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Student Data"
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
        Public ReadOnly Property Student_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudent_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Student_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudent_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Student_SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudent_Surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Student_Family_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudent_Family_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Student_PINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudent_PIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Student_Telephone_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudent_Telephone_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Student_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudent_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Student_Email_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudent_Email_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Health_InsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealth_Insurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ambilutory_CardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmbilutory_Card
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Parent_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParent_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Parent_Family_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParent_Family_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Parent_Telephone_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParent_Telephone_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Parent_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParent_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Parent_Email_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParent_Email_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Personal_Doctor_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal_Doctor_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Personal_Doctor_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal_Doctor_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Personal_Doctor_Telephone_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal_Doctor_Telephone_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Personal_Doctor_Email_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal_Doctor_Email_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Student_DataRow
            Get
                Return CType(Me.Rows(index),Student_DataRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddStudent_DataRow(ByVal row As Student_DataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddStudent_DataRow(ByVal parentMessage_Log_To_StudentsRowByMessage_Log_To_StudentsStudent_Data As Message_Log_To_StudentsRow, ByVal Student_Name As String, ByVal Student_Surname As String, ByVal Student_Family_Name As String, ByVal Student_PIN As String, ByVal Student_Telephone_Number As String, ByVal Student_Address As String, ByVal Student_Email_Address As String, ByVal Health_Insurance As Boolean, ByVal Ambilutory_Card As Boolean, ByVal Parent_Name As String, ByVal Parent_Family_Name As String, ByVal Parent_Telephone_Number As String, ByVal Parent_Address As String, ByVal Parent_Email_Address As String, ByVal Personal_Doctor_Name As String, ByVal Personal_Doctor_Address As String, ByVal Personal_Doctor_Telephone_Number As String, ByVal Personal_Doctor_Email_Address As String) As Student_DataRow
            Dim rowStudent_DataRow As Student_DataRow = CType(Me.NewRow,Student_DataRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Student_Name, Student_Surname, Student_Family_Name, Student_PIN, Student_Telephone_Number, Student_Address, Student_Email_Address, Health_Insurance, Ambilutory_Card, Parent_Name, Parent_Family_Name, Parent_Telephone_Number, Parent_Address, Parent_Email_Address, Personal_Doctor_Name, Personal_Doctor_Address, Personal_Doctor_Telephone_Number, Personal_Doctor_Email_Address}
            If (Not (parentMessage_Log_To_StudentsRowByMessage_Log_To_StudentsStudent_Data) Is Nothing) Then
                columnValuesArray(0) = parentMessage_Log_To_StudentsRowByMessage_Log_To_StudentsStudent_Data(0)
            End If
            rowStudent_DataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStudent_DataRow)
            Return rowStudent_DataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Student_DataDataTable = CType(MyBase.Clone,Student_DataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Student_DataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnStudent_ID = MyBase.Columns("Student ID")
            Me.columnStudent_Name = MyBase.Columns("Student Name")
            Me.columnStudent_Surname = MyBase.Columns("Student Surname")
            Me.columnStudent_Family_Name = MyBase.Columns("Student Family Name")
            Me.columnStudent_PIN = MyBase.Columns("Student PIN")
            Me.columnStudent_Telephone_Number = MyBase.Columns("Student Telephone Number")
            Me.columnStudent_Address = MyBase.Columns("Student Address")
            Me.columnStudent_Email_Address = MyBase.Columns("Student Email Address")
            Me.columnHealth_Insurance = MyBase.Columns("Health Insurance")
            Me.columnAmbilutory_Card = MyBase.Columns("Ambilutory Card")
            Me.columnParent_Name = MyBase.Columns("Parent Name")
            Me.columnParent_Family_Name = MyBase.Columns("Parent Family Name")
            Me.columnParent_Telephone_Number = MyBase.Columns("Parent Telephone Number")
            Me.columnParent_Address = MyBase.Columns("Parent Address")
            Me.columnParent_Email_Address = MyBase.Columns("Parent Email Address")
            Me.columnPersonal_Doctor_Name = MyBase.Columns("Personal Doctor Name")
            Me.columnPersonal_Doctor_Address = MyBase.Columns("Personal Doctor Address")
            Me.columnPersonal_Doctor_Telephone_Number = MyBase.Columns("Personal Doctor Telephone Number")
            Me.columnPersonal_Doctor_Email_Address = MyBase.Columns("Personal Doctor Email Address")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnStudent_ID = New Global.System.Data.DataColumn("Student ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudent_ID)
            Me.columnStudent_Name = New Global.System.Data.DataColumn("Student Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudent_Name)
            Me.columnStudent_Surname = New Global.System.Data.DataColumn("Student Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudent_Surname)
            Me.columnStudent_Family_Name = New Global.System.Data.DataColumn("Student Family Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudent_Family_Name)
            Me.columnStudent_PIN = New Global.System.Data.DataColumn("Student PIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudent_PIN)
            Me.columnStudent_Telephone_Number = New Global.System.Data.DataColumn("Student Telephone Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudent_Telephone_Number)
            Me.columnStudent_Address = New Global.System.Data.DataColumn("Student Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudent_Address)
            Me.columnStudent_Email_Address = New Global.System.Data.DataColumn("Student Email Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudent_Email_Address)
            Me.columnHealth_Insurance = New Global.System.Data.DataColumn("Health Insurance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealth_Insurance)
            Me.columnAmbilutory_Card = New Global.System.Data.DataColumn("Ambilutory Card", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmbilutory_Card)
            Me.columnParent_Name = New Global.System.Data.DataColumn("Parent Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParent_Name)
            Me.columnParent_Family_Name = New Global.System.Data.DataColumn("Parent Family Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParent_Family_Name)
            Me.columnParent_Telephone_Number = New Global.System.Data.DataColumn("Parent Telephone Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParent_Telephone_Number)
            Me.columnParent_Address = New Global.System.Data.DataColumn("Parent Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParent_Address)
            Me.columnParent_Email_Address = New Global.System.Data.DataColumn("Parent Email Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParent_Email_Address)
            Me.columnPersonal_Doctor_Name = New Global.System.Data.DataColumn("Personal Doctor Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal_Doctor_Name)
            Me.columnPersonal_Doctor_Address = New Global.System.Data.DataColumn("Personal Doctor Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal_Doctor_Address)
            Me.columnPersonal_Doctor_Telephone_Number = New Global.System.Data.DataColumn("Personal Doctor Telephone Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal_Doctor_Telephone_Number)
            Me.columnPersonal_Doctor_Email_Address = New Global.System.Data.DataColumn("Personal Doctor Email Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal_Doctor_Email_Address)
            Me.columnStudent_Name.MaxLength = 50
            Me.columnStudent_Surname.MaxLength = 50
            Me.columnStudent_Family_Name.MaxLength = 50
            Me.columnStudent_PIN.MaxLength = 50
            Me.columnStudent_Telephone_Number.MaxLength = 50
            Me.columnStudent_Address.MaxLength = 50
            Me.columnStudent_Email_Address.MaxLength = 50
            Me.columnParent_Name.MaxLength = 50
            Me.columnParent_Family_Name.MaxLength = 50
            Me.columnParent_Telephone_Number.MaxLength = 50
            Me.columnParent_Address.MaxLength = 50
            Me.columnParent_Email_Address.MaxLength = 50
            Me.columnPersonal_Doctor_Name.MaxLength = 50
            Me.columnPersonal_Doctor_Address.MaxLength = 50
            Me.columnPersonal_Doctor_Telephone_Number.MaxLength = 50
            Me.columnPersonal_Doctor_Email_Address.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewStudent_DataRow() As Student_DataRow
            Return CType(Me.NewRow,Student_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Student_DataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Student_DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Student_DataRowChangedEvent) Is Nothing) Then
                RaiseEvent Student_DataRowChanged(Me, New Student_DataRowChangeEvent(CType(e.Row,Student_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Student_DataRowChangingEvent) Is Nothing) Then
                RaiseEvent Student_DataRowChanging(Me, New Student_DataRowChangeEvent(CType(e.Row,Student_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Student_DataRowDeletedEvent) Is Nothing) Then
                RaiseEvent Student_DataRowDeleted(Me, New Student_DataRowChangeEvent(CType(e.Row,Student_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Student_DataRowDeletingEvent) Is Nothing) Then
                RaiseEvent Student_DataRowDeleting(Me, New Student_DataRowChangeEvent(CType(e.Row,Student_DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveStudent_DataRow(ByVal row As Student_DataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ElectronicDiaryDatabaseDataSet = New ElectronicDiaryDatabaseDataSet()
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
            attribute2.FixedValue = "Student_DataDataTable"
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
    Partial Public Class SubjectsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SubjectsRow)
        
        Private columnSubject_ID As Global.System.Data.DataColumn
        
        Private columnSubject_Name As Global.System.Data.DataColumn
        
        Private columnTeacher_Name As Global.System.Data.DataColumn
        
        Private columnTeacher_Family_Name As Global.System.Data.DataColumn
        
        Private columnClasses_per_Week As Global.System.Data.DataColumn
        
    End Class
    
End Class
End Namespace
