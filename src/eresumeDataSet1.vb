''' <summary>
''' The data set of eresume.mdb's Verb table, which the verb assist binds to.
''' </summary>
Public Class eresumeDataSet1
    Inherits DataSet

    Public Sub New()
        eresumeDataSet.AddTable(Me, "Verb", "VerbE", "VerbJ")
    End Sub

    Public ReadOnly Property Verb As DataTable
        Get
            Return Tables("Verb")
        End Get
    End Property
End Class

Namespace eresumeDataSet1TableAdapters

    Public Class VerbTableAdapter
        Inherits eresumeDataSetTableAdapters.TableAdapterBase

        Public Sub New()
            MyBase.New("Verb")
        End Sub
    End Class
End Namespace
