Option Strict Off
Option Explicit On

Namespace App.Forms
'''<summary>
'''The fuel log's data set: one table, CarFuel_tot.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class CarfuelDataSet1
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The table is created once with the data set and returned by CarFuel_tot, so everything that
    ''' fills or saves through the property works on this same instance.
    ''' </summary>
    Private ReadOnly _carFuel_tot As CarFuel_totDataTable = New CarFuel_totDataTable()
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "CarfuelDataSet1"
        ' The table is put into Tables so that code given the whole data set, such as a table
        ' adapter manager's UpdateAll, can reach its rows.
        Me.Tables.Add(Me._carFuel_tot)
    End Sub
    
    Public ReadOnly Property CarFuel_tot() As CarFuel_totDataTable
        Get
            Return Me._carFuel_tot
        End Get
    End Property
    
    '''<summary>
    '''The fill-ups. A new row gets the next id by itself.
    '''</summary>
    Partial Public Class CarFuel_totDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("CarFuel_tot")
            Dim columnid As Global.System.Data.DataColumn = Me.Columns.Add("id", GetType(Decimal))
            ' With seed 1 and the default step of 1, a new row added after a fill that loaded ids
            ' 1 to 3 gets id 4, because the column moves past the largest id already present.
            columnid.AutoIncrement = true
            columnid.AutoIncrementSeed = 1
            ' Rows.Find looks rows up by this key, as in Find(2D) in the tests, and adding a row
            ' whose id is already in the table raises an error.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnid}
            Me.Columns.Add("Dates", GetType(Date))
            Me.Columns.Add("brand_model", GetType(String))
            Me.Columns.Add("Miles_Start", GetType(Decimal))
            Me.Columns.Add("Miles_Stop", GetType(Decimal))
            Me.Columns.Add("Gallons_FillUp", GetType(Decimal))
            Me.Columns.Add("Price_Gallon", GetType(Decimal))
            Me.Columns.Add("Price_Total", GetType(Decimal))
            Me.Columns.Add("FillUp_Full", GetType(Boolean))
            Me.Columns.Add("Operator", GetType(String))
        End Sub
    End Class
End Class
End Namespace
