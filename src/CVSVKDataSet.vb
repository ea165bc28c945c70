''' <summary>
''' The data set the forms bind: each table holds the columns the forms bind, as text, and the
''' pictures of bwowt as bytes. Dgcnsdls joins each paper of AWTGG25nkvbf to its questions in bwowt.
''' </summary>
Partial Public Class CVSVKDataSet
    Inherits System.Data.DataSet

    Public Sub New()
        AddTable("AWTGG25nkvbf", "BAIff FkblJKF Mechanism cier6878elk cnelfcveo516d dkeif648erm fkehf861e jbdsbsksdn kdbsfljdfID vbdcsco vbfef2646fkh viefm5fb")
        AddTable("bwowt", "vwh18tg BAIff DCTsdwgi FFDf ProductName VCVDs VFvvefew bfvbdj bgehbc bwbt165d bwnpwn dsdjvb egfvds egvfd ekgbjeb fefvcv ffti fghsh gogwi hnowith jdhbdfjgd netwb tbevfd thbfdv tjhhjffbfdb vadvog36e vfvevge")
        For Each picture In {"bwntn", "bdjvds", "bevve", "bwt"}
            bwowt.Columns.Add(picture, GetType(Byte()))
        Next
        AddTable("fvhjbfh", "CDvbve Password VSVhv efo5153gf egwgig gebwjw idhptepg userName wtgomgwg wvmgte")
        AddTable("sdbfgt", "Class Gdgsd dfbjbfj ehfbfge enveoe fnoeq fqeoeg geonvo gsgdf stdName tblbmfp vei116egf vneq36d")
        For Each total In {"vneq36d", "fqeoeg", "geonvo"}
            sdbfgt.Columns(total).DefaultValue = "0"
        Next
        AddTable("BOCD", "vbege bae bteidbj didhvid ebbdne fsgfbd ntwndf vevie vndove")
        AddTable("VCFS", "vfvf bqetbdf dsvbsbg e3gefv ebeqgdv egdvx tehbfdv veggvd")
        AddTable("hzcvi", "fdvjbvj egetg vefe vefge vfd")
        AddTable("GPT1257jwpsen", "Dhek78bnID BHLIfe5nk Category DrugName Jlbli546khbhi bdvdshvh bfegf36 bfj26elfn bfvvfh bjcbjbfj bjdbfjdf bjvbjbfdjg bvoof164 ciebiTDFkr cvcdvh dnkbg gffdgfdg jdbjfbsdjf")
        Relations.Add("Dgcnsdls", AWTGG25nkvbf.Columns("BAIff"), bwowt.Columns("BAIff"), False)
    End Sub

    Private Sub AddTable(ByVal name As String, ByVal columns As String)
        Dim table As DataTable = Tables.Add(name)
        For Each column In columns.Split(" "c)
            table.Columns.Add(column, GetType(String))
        Next
    End Sub

    Public ReadOnly Property AWTGG25nkvbf As DataTable
        Get
            Return Tables("AWTGG25nkvbf")
        End Get
    End Property

    Public ReadOnly Property bwowt As DataTable
        Get
            Return Tables("bwowt")
        End Get
    End Property

    Public ReadOnly Property fvhjbfh As DataTable
        Get
            Return Tables("fvhjbfh")
        End Get
    End Property

    Public ReadOnly Property sdbfgt As DataTable
        Get
            Return Tables("sdbfgt")
        End Get
    End Property

    Public ReadOnly Property BOCD As DataTable
        Get
            Return Tables("BOCD")
        End Get
    End Property

    Public ReadOnly Property VCFS As DataTable
        Get
            Return Tables("VCFS")
        End Get
    End Property

    Public ReadOnly Property hzcvi As DataTable
        Get
            Return Tables("hzcvi")
        End Get
    End Property

    Public ReadOnly Property GPT1257jwpsen As DataTable
        Get
            Return Tables("GPT1257jwpsen")
        End Get
    End Property
End Class
