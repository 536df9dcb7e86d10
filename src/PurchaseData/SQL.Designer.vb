Option Strict Off
Option Explicit On

Imports App.Data

Namespace PurchaseData

<System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PurchaseTableAdapter
    Inherits System.ComponentModel.Component
    
    Private WithEvents _adapter As VistaDB.Provider.VistaDBDataAdapter
    
    Private _connection As VistaDB.Provider.VistaDBConnection
    
    Private _transaction As VistaDB.Provider.VistaDBTransaction
    
    Private _commandCollection() As VistaDB.Provider.VistaDBCommand
    
    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Friend ReadOnly Property Adapter() As VistaDB.Provider.VistaDBDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Property Connection() As VistaDB.Provider.VistaDBConnection
        Get
            If (Me._connection Is Nothing) Then
                Me._connection = New VistaDB.Provider.VistaDBConnection(Global.My.MySettings.Default.RecordsConnectionString)
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                CType(Me.CommandCollection(i),VistaDB.Provider.VistaDBCommand).Connection = value
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Property Transaction() As VistaDB.Provider.VistaDBTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Me.Adapter.DeleteCommand.Transaction = value
            Me.Adapter.InsertCommand.Transaction = value
            Me.Adapter.UpdateCommand.Transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = value
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected ReadOnly Property CommandCollection() As VistaDB.Provider.VistaDBCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me._commandCollection = New VistaDB.Provider.VistaDBCommand() {New VistaDB.Provider.VistaDBCommand("SELECT * FROM SQLTable", Me.Connection), Me.NewCommand("SELECT * FROM SQLTable WHERE Software_Name LIKE @by", New String() {"by"}, Global.System.Data.DataRowVersion.Current)}
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    '''<summary>
    '''Makes the data adapter: its mapping of SQLTable to the dataset's table, and its commands, whose
    '''parameters take the columns' values in the table's order; originals find the row as it was read.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New VistaDB.Provider.VistaDBDataAdapter
        Dim names() As String = New RecordDataSet.RecordTable().Columns.Cast(Of Global.System.Data.DataColumn).Select(Function(column) column.ColumnName).ToArray
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = Me._adapter.TableMappings.Add("SQLTable", "Table")
        For Each column As String In names
            tableMapping.ColumnMappings.Add(column, column)
        Next
        Dim where As String = " WHERE " & String.Join(" AND ", names.Select(Function(column) "(" & column & " = @Original_" & column & " OR (" & column & " IS NULL AND @Original_" & column & " IS NULL))"))
        Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO SQLTable (" & String.Join(", ", names) & ") VALUES (@" & String.Join(", @", names) & ")", names, Global.System.Data.DataRowVersion.Current)
        Me._adapter.UpdateCommand = Me.NewCommand("UPDATE SQLTable SET " & String.Join(", ", names.Select(Function(column) column & " = @" & column)) & where, names, Global.System.Data.DataRowVersion.Current, Global.System.Data.DataRowVersion.Original)
        Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM SQLTable" & where, names, Global.System.Data.DataRowVersion.Original)
    End Sub
    
    '''<summary>
    '''A command on the connection with a parameter for each column and version, in that order.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function NewCommand(ByVal commandText As String, ByVal columns() As String, ByVal ParamArray versions() As Global.System.Data.DataRowVersion) As VistaDB.Provider.VistaDBCommand
        Dim command As VistaDB.Provider.VistaDBCommand = New VistaDB.Provider.VistaDBCommand(commandText, Me.Connection)
        For Each version As Global.System.Data.DataRowVersion In versions
            For Each column As String In columns
                Dim parameter As Global.System.Data.Common.DbParameter = command.CreateParameter
                parameter.ParameterName = If(version = Global.System.Data.DataRowVersion.Original, "@Original_", "@") & column
                parameter.SourceColumn = column
                parameter.SourceVersion = version
                command.Parameters.Add(parameter)
            Next
        Next
        Return command
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overridable Overloads Function Fill(ByVal dataTable As RecordDataSet.RecordTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overridable Overloads Function GetData() As RecordDataSet.RecordTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As RecordDataSet.RecordTable = New RecordDataSet.RecordTable
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overridable Overloads Function FillBy(ByVal dataTable As RecordDataSet.RecordTable, ByVal by As String) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(1)
        Me.Adapter.SelectCommand.Parameters(0).Value = CType(by,String)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overridable Overloads Function GetDataBy(ByVal by As String) As RecordDataSet.RecordTable
        Me.Adapter.SelectCommand = Me.CommandCollection(1)
        Me.Adapter.SelectCommand.Parameters(0).Value = CType(by,String)
        Dim dataTable As RecordDataSet.RecordTable = New RecordDataSet.RecordTable
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Overloads Function Update(ByVal dataTable As RecordDataSet.RecordTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Overloads Function Update(ByVal dataSet As RecordDataSet) As Integer
        Return Me.Adapter.Update(dataSet, "SQLTable")
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overridable Overloads Function Delete(ByVal Original_Record_Number As System.Decimal, ByVal Original_Dates As String, ByVal Original_Software_Name As String, ByVal Original_Serial_Number As String, ByVal Original_First_Name As String, ByVal Original_Last_Name As String, ByVal Original_Address As String, ByVal Original_Street As String, ByVal Original_City As String, ByVal Original_State As String, ByVal Original_Zip_Code As String, ByVal Original_Country As String, ByVal Original_Business_Phone As String, ByVal Original_Cell_Phone As String, ByVal Original_Home_Phone As String, ByVal Original_Price_Paid As Global.System.Nullable(Of Decimal), ByVal Original_E_mail As String) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Record_Number,System.Decimal)
        If (Original_Dates Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Dates,String)
        End If
        If (Original_Software_Name Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Software_Name,String)
        End If
        If (Original_Serial_Number Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Serial_Number,String)
        End If
        If (Original_First_Name Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_First_Name,String)
        End If
        If (Original_Last_Name Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Last_Name,String)
        End If
        If (Original_Address Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Address,String)
        End If
        If (Original_Street Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Street,String)
        End If
        If (Original_City Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_City,String)
        End If
        If (Original_State Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_State,String)
        End If
        If (Original_Zip_Code Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Zip_Code,String)
        End If
        If (Original_Country Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Country,String)
        End If
        If (Original_Business_Phone Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Business_Phone,String)
        End If
        If (Original_Cell_Phone Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Cell_Phone,String)
        End If
        If (Original_Home_Phone Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Home_Phone,String)
        End If
        If (Original_Price_Paid.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Price_Paid.Value,System.Decimal)
        Else
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(System.DBNull.Value,Object)
        End If
        If (Original_E_mail Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_E_mail,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
            <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overridable Overloads Function Insert(ByVal Record_Number As System.Decimal, ByVal Dates As String, ByVal Software_Name As String, ByVal Serial_Number As String, ByVal First_Name As String, ByVal Last_Name As String, ByVal Address As String, ByVal Street As String, ByVal City As String, ByVal State As String, ByVal Zip_Code As String, ByVal Country As String, ByVal Business_Phone As String, ByVal Cell_Phone As String, ByVal Home_Phone As String, ByVal Price_Paid As Global.System.Nullable(Of Decimal), ByVal E_mail As String) As Integer
        Me.Adapter.InsertCommand.Parameters(0).Value = CType(Record_Number,System.Decimal)
        If (Dates Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Dates,String)
        End If
        If (Software_Name Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Software_Name,String)
        End If
        If (Serial_Number Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Serial_Number,String)
        End If
        If (First_Name Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(First_Name,String)
        End If
        If (Last_Name Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Last_Name,String)
        End If
        If (Address Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Address,String)
        End If
        If (Street Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Street,String)
        End If
        If (City Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(City,String)
        End If
        If (State Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(State,String)
        End If
        If (Zip_Code Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Zip_Code,String)
        End If
        If (Country Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Country,String)
        End If
        If (Business_Phone Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Business_Phone,String)
        End If
        If (Cell_Phone Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Cell_Phone,String)
        End If
        If (Home_Phone Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Home_Phone,String)
        End If
        If (Price_Paid.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Price_Paid.Value,System.Decimal)
        Else
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(System.DBNull.Value,Object)
        End If
        If (E_mail Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(E_mail,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
            <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overridable Overloads Function Update(ByVal Record_Number As System.Decimal, ByVal Dates As String, ByVal Software_Name As String, ByVal Serial_Number As String, ByVal First_Name As String, ByVal Last_Name As String, ByVal Address As String, ByVal Street As String, ByVal City As String, ByVal State As String, ByVal Zip_Code As String, ByVal Country As String, ByVal Business_Phone As String, ByVal Cell_Phone As String, ByVal Home_Phone As String, ByVal Price_Paid As Global.System.Nullable(Of Decimal), ByVal E_mail As String, ByVal Original_Record_Number As System.Decimal, ByVal Original_Dates As String, ByVal Original_Software_Name As String, ByVal Original_Serial_Number As String, ByVal Original_First_Name As String, ByVal Original_Last_Name As String, ByVal Original_Address As String, ByVal Original_Street As String, ByVal Original_City As String, ByVal Original_State As String, ByVal Original_Zip_Code As String, ByVal Original_Country As String, ByVal Original_Business_Phone As String, ByVal Original_Cell_Phone As String, ByVal Original_Home_Phone As String, ByVal Original_Price_Paid As Global.System.Nullable(Of Decimal), ByVal Original_E_mail As String) As Integer
        Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Record_Number,System.Decimal)
        If (Dates Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Dates,String)
        End If
        If (Software_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Software_Name,String)
        End If
        If (Serial_Number Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Serial_Number,String)
        End If
        If (First_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(First_Name,String)
        End If
        If (Last_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Last_Name,String)
        End If
        If (Address Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Address,String)
        End If
        If (Street Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Street,String)
        End If
        If (City Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(City,String)
        End If
        If (State Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(State,String)
        End If
        If (Zip_Code Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Zip_Code,String)
        End If
        If (Country Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Country,String)
        End If
        If (Business_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Business_Phone,String)
        End If
        If (Cell_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Cell_Phone,String)
        End If
        If (Home_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Home_Phone,String)
        End If
        If (Price_Paid.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Price_Paid.Value,System.Decimal)
        Else
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(System.DBNull.Value,Object)
        End If
        If (E_mail Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(E_mail,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Record_Number,System.Decimal)
        If (Original_Dates Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Dates,String)
        End If
        If (Original_Software_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Software_Name,String)
        End If
        If (Original_Serial_Number Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Serial_Number,String)
        End If
        If (Original_First_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_First_Name,String)
        End If
        If (Original_Last_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Last_Name,String)
        End If
        If (Original_Address Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Address,String)
        End If
        If (Original_Street Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Street,String)
        End If
        If (Original_City Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_City,String)
        End If
        If (Original_State Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_State,String)
        End If
        If (Original_Zip_Code Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Zip_Code,String)
        End If
        If (Original_Country Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Country,String)
        End If
        If (Original_Business_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Business_Phone,String)
        End If
        If (Original_Cell_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Cell_Phone,String)
        End If
        If (Original_Home_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Home_Phone,String)
        End If
        If (Original_Price_Paid.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Price_Paid.Value,System.Decimal)
        Else
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(System.DBNull.Value,Object)
        End If
        If (Original_E_mail Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_E_mail,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
            <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overridable Overloads Function Update(ByVal Dates As String, ByVal Software_Name As String, ByVal Serial_Number As String, ByVal First_Name As String, ByVal Last_Name As String, ByVal Address As String, ByVal Street As String, ByVal City As String, ByVal State As String, ByVal Zip_Code As String, ByVal Country As String, ByVal Business_Phone As String, ByVal Cell_Phone As String, ByVal Home_Phone As String, ByVal Price_Paid As Global.System.Nullable(Of Decimal), ByVal E_mail As String, ByVal Original_Record_Number As System.Decimal, ByVal Original_Dates As String, ByVal Original_Software_Name As String, ByVal Original_Serial_Number As String, ByVal Original_First_Name As String, ByVal Original_Last_Name As String, ByVal Original_Address As String, ByVal Original_Street As String, ByVal Original_City As String, ByVal Original_State As String, ByVal Original_Zip_Code As String, ByVal Original_Country As String, ByVal Original_Business_Phone As String, ByVal Original_Cell_Phone As String, ByVal Original_Home_Phone As String, ByVal Original_Price_Paid As Global.System.Nullable(Of Decimal), ByVal Original_E_mail As String) As Integer
        Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Original_Record_Number,System.Decimal)
        If (Dates Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Dates,String)
        End If
        If (Software_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Software_Name,String)
        End If
        If (Serial_Number Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Serial_Number,String)
        End If
        If (First_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(First_Name,String)
        End If
        If (Last_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Last_Name,String)
        End If
        If (Address Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Address,String)
        End If
        If (Street Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Street,String)
        End If
        If (City Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(City,String)
        End If
        If (State Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(State,String)
        End If
        If (Zip_Code Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Zip_Code,String)
        End If
        If (Country Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Country,String)
        End If
        If (Business_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Business_Phone,String)
        End If
        If (Cell_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Cell_Phone,String)
        End If
        If (Home_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Home_Phone,String)
        End If
        If (Price_Paid.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Price_Paid.Value,System.Decimal)
        Else
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(System.DBNull.Value,Object)
        End If
        If (E_mail Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(E_mail,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Record_Number,System.Decimal)
        If (Original_Dates Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Dates,String)
        End If
        If (Original_Software_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Software_Name,String)
        End If
        If (Original_Serial_Number Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Serial_Number,String)
        End If
        If (Original_First_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_First_Name,String)
        End If
        If (Original_Last_Name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Last_Name,String)
        End If
        If (Original_Address Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Address,String)
        End If
        If (Original_Street Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Street,String)
        End If
        If (Original_City Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_City,String)
        End If
        If (Original_State Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_State,String)
        End If
        If (Original_Zip_Code Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Zip_Code,String)
        End If
        If (Original_Country Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Country,String)
        End If
        If (Original_Business_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Business_Phone,String)
        End If
        If (Original_Cell_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Cell_Phone,String)
        End If
        If (Original_Home_Phone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Home_Phone,String)
        End If
        If (Original_Price_Paid.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Price_Paid.Value,System.Decimal)
        Else
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(System.DBNull.Value,Object)
        End If
        If (Original_E_mail Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(System.DBNull.Value,Object)
        Else
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_E_mail,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
            <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
End Class

'''<summary>
'''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
'''</summary>
<System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
    "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PurchaseTableAdapterManager
    Inherits System.ComponentModel.Component
    
    Private _updateOrder As UpdateOrderOption
    
    Private _tableAdapter As PurchaseTableAdapter
    
    Private _useTransactions As Boolean
    
    Private _connection As System.Data.IDbConnection
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property UpdateOrder() As UpdateOrderOption
        Get
            Return Me._updateOrder
        End Get
        Set
            Me._updateOrder = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft"& _ 
        ".VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a",  _
     "System.Drawing.Design.UITypeEditor")>  _
    Public Property TableAdapter() As PurchaseTableAdapter
        Get
            Return _tableAdapter
        End Get
        Set
            _tableAdapter = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property UseTransactions() As Boolean
        Get
            Return _useTransactions
        End Get
        Set
            _useTransactions = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false)>  _
    Public Property Connection() As System.Data.IDbConnection
        Get
            Return _connection
        End Get
        Set
            _connection = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property AdapterCount() As Integer
        Get
            Dim count As Integer = 0
            If ((Not (Me._tableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tableAdapter.Connection) = true)) Then
                count = (count + 1)
            End If
            Return count
        End Get
    End Property
    
    '''<summary>
    '''Update rows in top-down order.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function UpdateUpdatedRows(ByVal dataSet As RecordDataSet, ByVal allChangedRows As System.Collections.Generic.List(Of System.Data.DataRow), ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
        Dim result As Integer = 0
        If (Not (Me._tableAdapter) Is Nothing) Then
            result = (result + Me._tableAdapter.Update(dataSet.Table))
        End If
        Return result
    End Function
    
    '''<summary>
    '''Insert rows in top-down order.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function UpdateInsertedRows(ByVal dataSet As RecordDataSet, ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
        Dim result As Integer = 0
        If (Not (Me._tableAdapter) Is Nothing) Then
            result = (result + Me._tableAdapter.Update(dataSet.Table))
        End If
        Return result
    End Function
    
    '''<summary>
    '''Delete rows in bottom-up order.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function UpdateDeletedRows(ByVal dataSet As RecordDataSet, ByVal allChangedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Integer
        Dim result As Integer = 0
        Return result
    End Function
    
    '''<summary>
    '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As System.Collections.Generic.List(Of System.Data.DataRow)) As Global.System.Data.DataRow()
        If ((updatedRows Is Nothing)  _
                    OrElse (updatedRows.Length < 1)) Then
            Return updatedRows
        End If
        If ((allAddedRows Is Nothing)  _
                    OrElse (allAddedRows.Count < 1)) Then
            Return updatedRows
        End If
        Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
        Dim i As Integer = 0
        Do While (i < updatedRows.Length)
            Dim row As Global.System.Data.DataRow = updatedRows(i)
            If (allAddedRows.Contains(row) = false) Then
                realUpdatedRows.Add(row)
            End If
            i = (i + 1)
        Loop
        Return realUpdatedRows.ToArray
    End Function
    
    '''<summary>
    '''Resolve differences between .NET Provider in the TableAdapterManger and the TableAdapters to update.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
        If (Me._connection Is Nothing) Then
            Return true
        End If
        If (inputConnection Is Nothing) Then
            Return true
        End If
        Return string.Equals(Me._connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal)
    End Function
    
End Class
End Namespace
