Option Strict Off
Option Explicit On

Namespace FuelLog.Data
'''<summary>
'''Saves the changes of a CarfuelDataSet1 through its table adapter.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class LogTableAdapterManager
    Inherits Global.System.ComponentModel.Component
    
    Private _carFuel_totTableAdapter As Global.FuelLog.Data.FuelLogTableAdapter
    
    Public Property CarFuel_totTableAdapter() As Global.FuelLog.Data.FuelLogTableAdapter
        Get
            Return Me._carFuel_totTableAdapter
        End Get
        Set
            Me._carFuel_totTableAdapter = value
        End Set
    End Property
    
    '''<summary>
    '''Saves the added, changed and deleted rows and returns how many were saved.
    '''</summary>
    Public Overridable Function UpdateAll(ByVal dataSet As Global.App.Forms.CarfuelDataSet1) As Integer
        Return Me._carFuel_totTableAdapter.Update(dataSet)
    End Function
End Class
End Namespace
