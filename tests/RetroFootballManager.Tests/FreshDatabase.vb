<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Each test of a class that inherits this runs on a new RFM.db, made by the program from its shipped file.</summary>
Public MustInherit Class FreshDatabase

    Protected Sub New()
        DBrfm.DatabasePath = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
    End Sub

End Class
