''' <summary>
''' The typed DataSet that every form binds to: the tables of BVFng.sql, with the defaults and relations that the
''' forms read. Typed names stand for table names that are not identifiers ("NOGDcgw " is NOGDcgw_).
''' </summary>
Public Class BVFngDataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "BVFngDataSet"
        AddTable("GPT1257jwpsen", "Dhek78bnID:int bvoof164 bhlife5nk dnkbg bjdbfjdf bfvvfh bjvbjbfdjg bjcbjbfj bfj26elfn jdbjfbsdjf bdvdshvh")
        AddTable("VCFS", "VCFSID:int ebbdne bteidbj bae vevie:int didhvid:int vndove:int dsvbsbg:int vfvf bqetbdf veggvd")
        AddTable("BOCD", "BOCDID:int")
        AddTable("Sdnwqi", "SdnwqiID:int efbwef en6gep dbjfbjdsf csaco ejfg1el wtgonvltg logefg5eg qehiwfhe vbwob hitfg:int")
        AddTable("GDgg", "cvch jbbvjbv axhsvhsa hhdvvh vjfbfd")
        AddTable("DJTooP279LK", "VENqsalID:int Option1 KBIPGP54fen:int")
        AddTable("NOGDcgw ", "jfbefnckd:int cdjhi fnied c53sd4fe sdjhdsb6dfknj vw856emf vndavh Explanation ExamDate:date sfjbef ebew1eg ihefhe eg2vea5fsd Marks StudentName fhbe:date dggds cbdso")
        AddTable("Ohfei", "c9ewIG Wnesdk Bdewfwf ewofiegw httgwgh ibeiveg wbowtt ooeqfvw gbow vdai vnso bvffdfb:date cvdhdvhv bniingi jbsjdbdjf")
        GPT1257jwpsen.Columns("Dhek78bnID").AutoIncrementSeed = 2
        VCFS.Columns("dsvbsbg").DefaultValue = 3
        VCFS.Columns("veggvd").DefaultValue = "GSteogevevgehivbfvvdivs"
        Sdnwqi.Columns("hitfg").DefaultValue = 2
        Relations.Add("INPSmcd", GPT1257jwpsen.Columns("Dhek78bnID"), Tables("DJTooP279LK").Columns("KBIPGP54fen"), False)
        Relations.Add("vdbjk", Tables("DJTooP279LK").Columns("VENqsalID"), NOGDcgw_.Columns("jfbefnckd"), False)
    End Sub

    ''' <summary>Adds a table from "name:type name ..." (type int, date or, left out, text); a first column whose
    ''' name ends in ID is the key, numbered by the DataSet from 1.</summary>
    Private Sub AddTable(tableName As String, columns As String)
        Dim table = Tables.Add(tableName)
        For Each spec In columns.Split(" "c)
            Dim parts = spec.Split(":"c)
            Dim columnType = If(parts.Length = 1, GetType(String), If(parts(1) = "int", GetType(Integer), GetType(DateTime)))
            table.Columns.Add(parts(0), columnType)
        Next
        Dim first = table.Columns(0)
        If first.ColumnName.EndsWith("ID") Then
            first.AutoIncrement = True
            first.AutoIncrementSeed = 1
            table.PrimaryKey = {first}
        End If
    End Sub

    Public ReadOnly Property GPT1257jwpsen As DataTable
        Get
            Return Tables("GPT1257jwpsen")
        End Get
    End Property

    Public ReadOnly Property VCFS As DataTable
        Get
            Return Tables("VCFS")
        End Get
    End Property

    Public ReadOnly Property BOCD As DataTable
        Get
            Return Tables("BOCD")
        End Get
    End Property

    Public ReadOnly Property Sdnwqi As DataTable
        Get
            Return Tables("Sdnwqi")
        End Get
    End Property

    Public ReadOnly Property GDgg As DataTable
        Get
            Return Tables("GDgg")
        End Get
    End Property

    Public ReadOnly Property DJTooP279LK As DataTable
        Get
            Return Tables("DJTooP279LK")
        End Get
    End Property

    Public ReadOnly Property NOGDcgw_ As DataTable
        Get
            Return Tables("NOGDcgw ")
        End Get
    End Property

    Public ReadOnly Property Ohfei As DataTable
        Get
            Return Tables("Ohfei")
        End Get
    End Property
End Class
