Imports Teigha.DatabaseServices
Imports Teigha.Geometry

Public Module SupExtBlockRec

    ''' <summary>
    ''' Adds a point entity at the point to the record, in the top transaction.
    ''' </summary>
    Public Sub AddPoint(Btr As BlockTableRecord, Pnt As Point3d)
        Dim DbPnt As New DBPoint(Pnt)
        Call DbPnt.SetDatabaseDefaults()
        Call Btr.AppendEntity(DbPnt)
        Call Btr.Database.TransactionManager.TopTransaction.AddNewlyCreatedDBObject(DbPnt, True)
    End Sub

End Module
