' Module-wide shared declarations: a Windows CE sleep call and the SQL Server CE inventory
' connection string.
Option Explicit On 

Imports System.Data.SqlServerCe

Partial Module ModuleInventory
    Public Declare Sub Sleep Lib "coredll.dll" (ByVal dwMilliseconds As System.Int32)
    Public inventoryConnection As String = "Data source = \Inventory.sdf; Persist Security Info = False;"


End Module
