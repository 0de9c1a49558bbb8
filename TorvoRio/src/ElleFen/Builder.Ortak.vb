Imports FirebirdSql.Data.FirebirdClient

Namespace ElleFen

    Friend NotInheritable Class BuilderCollectionPartitionSettings

        Friend Shared Function SplitMenu(ByVal table As Hashtable, ByVal key As Object) As Object
            Return table(key)
        End Function

    End Class

    Friend NotInheritable Class BuilderContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As System.Windows.Forms.Form, ByVal value As FormWindowState)
            form.WindowState = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderSerializer

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As String)
            control.Name = value
        End Sub

        Friend Shared Sub ClearContext(ByVal form As System.Windows.Forms.Form, ByVal value As String)
            form.Name = value
        End Sub

    End Class

    Friend NotInheritable Class BuilderServicePartitionSettings

        Friend Shared Sub SplitMenu(ByVal condition As Boolean, ByVal message As String)
            Debug.Assert(condition, message)
        End Sub

    End Class

    Friend NotInheritable Class BuilderSettings

        ' The query module's members, joined to the connections and commands of Baglanti.
        Friend Shared bzs As DataSet
        Friend Shared GenelVeri As DataSet

        Friend Shared ReadOnly Property bzj As FbConnection
            Get
                Return Baglanti.SqlCon
            End Get
        End Property

        Friend Shared ReadOnly Property firstCaption As FbConnection
            Get
                Return Baglanti.SqlCon5
            End Get
        End Property

        Friend Shared ReadOnly Property queryList As FbConnection
            Get
                Return Baglanti.MasterCon
            End Get
        End Property

        Friend Shared Function SplitMenu(ByVal sorgu As String) As DataSet
            bzs = Baglanti.SorguDataSet(sorgu)
            Return bzs
        End Function

        Friend Shared Sub SplitMenu(ByVal sorgu As String, ByVal MsgAc As Boolean)
            Baglanti.SorguCalistir(sorgu, MsgAc)
        End Sub

        Friend Shared Sub KomutCalistir(ByVal sorgu As String)
            Baglanti.MasterSorgu(sorgu)
            GenelVeri = Baglanti.MasterDst
        End Sub

    End Class

End Namespace
