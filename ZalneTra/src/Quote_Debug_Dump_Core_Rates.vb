Imports DevExpress.XtraEditors
Imports ZalneTra.EngineCallerDataTableAdapters
Imports DevExpress.XtraWaitForm
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports DevExpress.Data
Imports DevExpress.Utils


Partial Public Class Quote_Debug_Dump_Core_Rates
    Inherits XtraForm

    ''' <summary>
    ''' Typed only as the IContainer interface, so any container implementation can be assigned.
    ''' Like every reference field here, it is Nothing until something creates it, so code that
    ''' walks or disposes it has to allow for that.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Private and not WithEvents, so only this class can read or replace ds, and its events can be
    ''' wired only with AddHandler. It holds Nothing until assigned, so reading its tables before
    ''' then throws a NullReferenceException.
    ''' </summary>
    Private ds As LTC13DataSet

End Class
