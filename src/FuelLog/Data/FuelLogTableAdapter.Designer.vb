Option Strict Off
Option Explicit On

Namespace FuelLog.Data
'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class FuelLogTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.VistaDB.Provider.VistaDBDataAdapter
    
    Private _connection As Global.VistaDB.Provider.VistaDBConnection
    
    Private _transaction As Global.VistaDB.Provider.VistaDBTransaction
    
    Private _commandCollection() As Global.VistaDB.Provider.VistaDBCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.VistaDB.Provider.VistaDBDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Connection() As Global.VistaDB.Provider.VistaDBConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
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
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    Me.CommandCollection(i).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Transaction() As Global.VistaDB.Provider.VistaDBTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    Me.CommandCollection(i).Transaction = Me._transaction
                End If
                i = (i + 1)
            Loop
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected ReadOnly Property CommandCollection() As Global.VistaDB.Provider.VistaDBCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.VistaDB.Provider.VistaDBDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "CarFuel_tot"
        tableMapping.DataSetTable = "CarFuel_tot"
        tableMapping.ColumnMappings.Add("id", "id")
        tableMapping.ColumnMappings.Add("Dates", "Dates")
        tableMapping.ColumnMappings.Add("brand_model", "brand_model")
        tableMapping.ColumnMappings.Add("Miles_Start", "Miles_Start")
        tableMapping.ColumnMappings.Add("Miles_Stop", "Miles_Stop")
        tableMapping.ColumnMappings.Add("Gallons_FillUp", "Gallons_FillUp")
        tableMapping.ColumnMappings.Add("Price_Gallon", "Price_Gallon")
        tableMapping.ColumnMappings.Add("Price_Total", "Price_Total")
        tableMapping.ColumnMappings.Add("FillUp_Full", "FillUp_Full")
        tableMapping.ColumnMappings.Add("Operator", "Operator")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.VistaDB.Provider.VistaDBCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM CarFuel_tot "& _ 
            "WHERE id = @Original_id AND Dates IS @Original_Dates AND brand_model IS @Original_brand_model AND "& _ 
            "Miles_Start IS @Original_Miles_Start AND Miles_Stop IS @Original_Miles_Stop AND "& _ 
            "Gallons_FillUp IS @Original_Gallons_FillUp AND FillUp_Full IS @Original_FillUp_Full AND "& _ 
            "Operator IS @Original_Operator"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add("@Original_id", Global.System.Data.DbType.Decimal, "id", Global.System.Data.DataRowVersion.Original)
        Me._adapter.DeleteCommand.Parameters.Add("@Original_Dates", Global.System.Data.DbType.Date, "Dates", Global.System.Data.DataRowVersion.Original)
        Me._adapter.DeleteCommand.Parameters.Add("@Original_brand_model", Global.System.Data.DbType.String, "brand_model", Global.System.Data.DataRowVersion.Original)
        Me._adapter.DeleteCommand.Parameters.Add("@Original_Miles_Start", Global.System.Data.DbType.Decimal, "Miles_Start", Global.System.Data.DataRowVersion.Original)
        Me._adapter.DeleteCommand.Parameters.Add("@Original_Miles_Stop", Global.System.Data.DbType.Decimal, "Miles_Stop", Global.System.Data.DataRowVersion.Original)
        Me._adapter.DeleteCommand.Parameters.Add("@Original_Gallons_FillUp", Global.System.Data.DbType.Decimal, "Gallons_FillUp", Global.System.Data.DataRowVersion.Original)
        Me._adapter.DeleteCommand.Parameters.Add("@Original_FillUp_Full", Global.System.Data.DbType.Boolean, "FillUp_Full", Global.System.Data.DataRowVersion.Original)
        Me._adapter.DeleteCommand.Parameters.Add("@Original_Operator", Global.System.Data.DbType.String, "Operator", Global.System.Data.DataRowVersion.Original)
        Me._adapter.InsertCommand = New Global.VistaDB.Provider.VistaDBCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO CarFuel_tot (id, Dates, brand_model, Miles_Start, Miles_Stop, Gallons_FillUp, FillUp_Full, Operator) "& _ 
            "VALUES (@id, @Dates, @brand_model, @Miles_Start, @Miles_Stop, @Gallons_FillUp, @FillUp_Full, @Operator)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add("@id", Global.System.Data.DbType.Decimal, "id")
        Me._adapter.InsertCommand.Parameters.Add("@Dates", Global.System.Data.DbType.Date, "Dates")
        Me._adapter.InsertCommand.Parameters.Add("@brand_model", Global.System.Data.DbType.String, "brand_model")
        Me._adapter.InsertCommand.Parameters.Add("@Miles_Start", Global.System.Data.DbType.Decimal, "Miles_Start")
        Me._adapter.InsertCommand.Parameters.Add("@Miles_Stop", Global.System.Data.DbType.Decimal, "Miles_Stop")
        Me._adapter.InsertCommand.Parameters.Add("@Gallons_FillUp", Global.System.Data.DbType.Decimal, "Gallons_FillUp")
        Me._adapter.InsertCommand.Parameters.Add("@FillUp_Full", Global.System.Data.DbType.Boolean, "FillUp_Full")
        Me._adapter.InsertCommand.Parameters.Add("@Operator", Global.System.Data.DbType.String, "Operator")
        Me._adapter.UpdateCommand = New Global.VistaDB.Provider.VistaDBCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE CarFuel_tot SET id = @id, Dates = @Dates, brand_model = @brand_model, Miles_Start = @Miles_Start, "& _ 
            "Miles_Stop = @Miles_Stop, Gallons_FillUp = @Gallons_FillUp, FillUp_Full = @FillUp_Full, Operator = @Operator "& _ 
            "WHERE id = @Original_id AND Dates IS @Original_Dates AND brand_model IS @Original_brand_model AND "& _ 
            "Miles_Start IS @Original_Miles_Start AND Miles_Stop IS @Original_Miles_Stop AND "& _ 
            "Gallons_FillUp IS @Original_Gallons_FillUp AND FillUp_Full IS @Original_FillUp_Full AND "& _ 
            "Operator IS @Original_Operator"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add("@id", Global.System.Data.DbType.Decimal, "id")
        Me._adapter.UpdateCommand.Parameters.Add("@Dates", Global.System.Data.DbType.Date, "Dates")
        Me._adapter.UpdateCommand.Parameters.Add("@brand_model", Global.System.Data.DbType.String, "brand_model")
        Me._adapter.UpdateCommand.Parameters.Add("@Miles_Start", Global.System.Data.DbType.Decimal, "Miles_Start")
        Me._adapter.UpdateCommand.Parameters.Add("@Miles_Stop", Global.System.Data.DbType.Decimal, "Miles_Stop")
        Me._adapter.UpdateCommand.Parameters.Add("@Gallons_FillUp", Global.System.Data.DbType.Decimal, "Gallons_FillUp")
        Me._adapter.UpdateCommand.Parameters.Add("@FillUp_Full", Global.System.Data.DbType.Boolean, "FillUp_Full")
        Me._adapter.UpdateCommand.Parameters.Add("@Operator", Global.System.Data.DbType.String, "Operator")
        Me._adapter.UpdateCommand.Parameters.Add("@Original_id", Global.System.Data.DbType.Decimal, "id", Global.System.Data.DataRowVersion.Original)
        Me._adapter.UpdateCommand.Parameters.Add("@Original_Dates", Global.System.Data.DbType.Date, "Dates", Global.System.Data.DataRowVersion.Original)
        Me._adapter.UpdateCommand.Parameters.Add("@Original_brand_model", Global.System.Data.DbType.String, "brand_model", Global.System.Data.DataRowVersion.Original)
        Me._adapter.UpdateCommand.Parameters.Add("@Original_Miles_Start", Global.System.Data.DbType.Decimal, "Miles_Start", Global.System.Data.DataRowVersion.Original)
        Me._adapter.UpdateCommand.Parameters.Add("@Original_Miles_Stop", Global.System.Data.DbType.Decimal, "Miles_Stop", Global.System.Data.DataRowVersion.Original)
        Me._adapter.UpdateCommand.Parameters.Add("@Original_Gallons_FillUp", Global.System.Data.DbType.Decimal, "Gallons_FillUp", Global.System.Data.DataRowVersion.Original)
        Me._adapter.UpdateCommand.Parameters.Add("@Original_FillUp_Full", Global.System.Data.DbType.Boolean, "FillUp_Full", Global.System.Data.DataRowVersion.Original)
        Me._adapter.UpdateCommand.Parameters.Add("@Original_Operator", Global.System.Data.DbType.String, "Operator", Global.System.Data.DataRowVersion.Original)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me.Connection = New Global.VistaDB.Provider.VistaDBConnection(Global.My.MySettings.Default.CarFuelConnectionString)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.VistaDB.Provider.VistaDBCommand(1) {}
        Me._commandCollection(0) = New Global.VistaDB.Provider.VistaDBCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT id, Dates, brand_model, Miles_Start, Miles_Stop, Gallons_FillUp, Price_Gallon, Price_Total, "& _ 
            "FillUp_Full, Operator FROM CarFuel_tot"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1) = New Global.VistaDB.Provider.VistaDBCommand()
        Me._commandCollection(1).Connection = Me.Connection
        Me._commandCollection(1).CommandText = "SELECT id, Dates, brand_model, Miles_Start, Miles_Stop, Gallons_FillUp, Price_Gallon, Price_Total, "& _ 
            "FillUp_Full, Operator FROM CarFuel_tot "& _ 
            "WHERE brand_model = @brand_model"
        Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1).Parameters.Add("@brand_model", Global.System.Data.DbType.String, "brand_model")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overridable Overloads Function Fill(ByVal dataTable As Global.App.Forms.CarfuelDataSet1.CarFuel_totDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Me.InitConnection
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Return Me.Adapter.Fill(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overridable Overloads Function GetData() As Global.App.Forms.CarfuelDataSet1.CarFuel_totDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Me.InitConnection
        Dim dataTable As Global.App.Forms.CarfuelDataSet1.CarFuel_totDataTable = New Global.App.Forms.CarfuelDataSet1.CarFuel_totDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overridable Overloads Function FillBy1(ByVal dataTable As Global.App.Forms.CarfuelDataSet1.CarFuel_totDataTable, ByVal filterValue As String) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(1)
        If (filterValue Is Nothing) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = filterValue
        End If
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Return Me.Adapter.Fill(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
    Public Overridable Overloads Function GetDataBy(ByVal filterValue As String) As Global.App.Forms.CarfuelDataSet1.CarFuel_totDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(1)
        If (filterValue Is Nothing) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = filterValue
        End If
        Dim dataTable As Global.App.Forms.CarfuelDataSet1.CarFuel_totDataTable = New Global.App.Forms.CarfuelDataSet1.CarFuel_totDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Overloads Function Update(ByVal dataTable As Global.App.Forms.CarfuelDataSet1.CarFuel_totDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Overloads Function Update(ByVal dataSet As Global.App.Forms.CarfuelDataSet1) As Integer
        Return Me.Update(dataSet.CarFuel_tot)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overridable Overloads Function Delete(ByVal Original_id As Decimal, ByVal Original_Dates As Global.System.Nullable(Of Date), ByVal Original_brand_model As String, ByVal Original_Miles_Start As Global.System.Nullable(Of Decimal), ByVal Original_Miles_Stop As Global.System.Nullable(Of Decimal), ByVal Original_Gallons_FillUp As Global.System.Nullable(Of Decimal), ByVal Original_FillUp_Full As Global.System.Nullable(Of Boolean), ByVal Original_Operator As String) As Integer
        Return Me.Execute(Me.Adapter.DeleteCommand, Original_id, Original_Dates, Original_brand_model, Original_Miles_Start, Original_Miles_Stop, Original_Gallons_FillUp, Original_FillUp_Full, Original_Operator)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overridable Overloads Function Insert(ByVal id As Decimal, ByVal Dates As Global.System.Nullable(Of Date), ByVal brand_model As String, ByVal Miles_Start As Global.System.Nullable(Of Decimal), ByVal Miles_Stop As Global.System.Nullable(Of Decimal), ByVal Gallons_FillUp As Global.System.Nullable(Of Decimal), ByVal FillUp_Full As Global.System.Nullable(Of Boolean), ByVal [Operator] As String) As Integer
        Return Me.Execute(Me.Adapter.InsertCommand, id, Dates, brand_model, Miles_Start, Miles_Stop, Gallons_FillUp, FillUp_Full, [Operator])
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overridable Overloads Function Update(ByVal id As Decimal, ByVal Dates As Global.System.Nullable(Of Date), ByVal brand_model As String, ByVal Miles_Start As Global.System.Nullable(Of Decimal), ByVal Miles_Stop As Global.System.Nullable(Of Decimal), ByVal Gallons_FillUp As Global.System.Nullable(Of Decimal), ByVal FillUp_Full As Global.System.Nullable(Of Boolean), ByVal [Operator] As String, ByVal Original_id As Decimal, ByVal Original_Dates As Global.System.Nullable(Of Date), ByVal Original_brand_model As String, ByVal Original_Miles_Start As Global.System.Nullable(Of Decimal), ByVal Original_Miles_Stop As Global.System.Nullable(Of Decimal), ByVal Original_Gallons_FillUp As Global.System.Nullable(Of Decimal), ByVal Original_FillUp_Full As Global.System.Nullable(Of Boolean), ByVal Original_Operator As String) As Integer
        Return Me.Execute(Me.Adapter.UpdateCommand, id, Dates, brand_model, Miles_Start, Miles_Stop, Gallons_FillUp, FillUp_Full, [Operator], Original_id, Original_Dates, Original_brand_model, Original_Miles_Start, Original_Miles_Stop, Original_Gallons_FillUp, Original_FillUp_Full, Original_Operator)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overridable Overloads Function Update(ByVal Dates As Global.System.Nullable(Of Date), ByVal brand_model As String, ByVal Miles_Start As Global.System.Nullable(Of Decimal), ByVal Miles_Stop As Global.System.Nullable(Of Decimal), ByVal Gallons_FillUp As Global.System.Nullable(Of Decimal), ByVal FillUp_Full As Global.System.Nullable(Of Boolean), ByVal [Operator] As String, ByVal Original_id As Decimal, ByVal Original_Dates As Global.System.Nullable(Of Date), ByVal Original_brand_model As String, ByVal Original_Miles_Start As Global.System.Nullable(Of Decimal), ByVal Original_Miles_Stop As Global.System.Nullable(Of Decimal), ByVal Original_Gallons_FillUp As Global.System.Nullable(Of Decimal), ByVal Original_FillUp_Full As Global.System.Nullable(Of Boolean), ByVal Original_Operator As String) As Integer
        Return Me.Update(Original_id, Dates, brand_model, Miles_Start, Miles_Stop, Gallons_FillUp, FillUp_Full, [Operator], Original_id, Original_Dates, Original_brand_model, Original_Miles_Start, Original_Miles_Stop, Original_Gallons_FillUp, Original_FillUp_Full, Original_Operator)
    End Function
    
    '''<summary>
    '''Runs a command with the values of its parameters, in order; Nothing stands for NULL.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function Execute(ByVal command As Global.VistaDB.Provider.VistaDBCommand, ByVal ParamArray values() As Object) As Integer
        Dim i As Integer = 0
        Do While (i < values.Length)
            command.Parameters(i).Value = values(i)
            i = (i + 1)
        Loop
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
            command.Connection.Open
        End If
        Try 
            Return command.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
    End Function
End Class
End Namespace
