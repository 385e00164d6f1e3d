' Adds one new row to the "G3" table of dsG3 and fills it from the two progressive numbers passed
' in, the ID shown in lblID, CodAnaAzienda, Dato(1), a long set of values with the same names as
' the columns, and basModulo.ANNOTAZIONI. The row is attached to the table first and then filled
' inside a BeginEdit/EndEdit pair, so the values are committed together at EndEdit. Any runtime
' error goes to one handler, which passes it to GestioneERRORE. Depending on the answer, the code
' either resumes at the next statement or ends the application. Before the call, dsG3 must hold a
' "G3" table with every column written here.
Imports ADODB
Imports Errori_CU
Imports CU2024.FunzioniModello
Imports CU2024.FunzioniGenerale
Imports ModuloADO
Imports ModuloFileXML
Imports System.Windows.Forms
Imports ModuloDllPA
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.Object

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Dichiarazione Variabili"
#End Region

#Region "PARTE G3"
    ''' <summary>
    '''   Creazione nuovo record del dataset 3
    ''' </summary>
    ''' <param name="crg3Progressivo">Progressivo Dichiarazione</param>
    ''' <param name="crg3Modulo">Progressivo Modulo</param>
    Public Sub CreaRecordG3(ByVal crg3Progressivo As Long, _
                         ByVal crg3Modulo As Long)

        ' The new row is kept in this variable so the With block below can fill the row that was
        ' just added to the table.
        Dim miarigaG3 As DataRow

        ' From here on, every runtime error jumps to the errori label. This covers a missing
        ' column name, a bad conversion from lblID, or a value the column type rejects.
        On Error GoTo errori

        ' aggiunge nuova riga ai dati 
        miarigaG3 = dsG3.Tables("G3").NewRow
        ' NewRow gives a row with the table's schema and its column defaults. Rows.Add attaches it
        ' at once, so the row is already in the table while the values below are written.
        dsG3.Tables("G3").Rows.Add(miarigaG3)

        With miarigaG3

            ' On a row already in the table, BeginEdit holds the assignments below as proposed
            ' values until EndEdit. Row events and constraint checks are delayed until then.
            .BeginEdit()


            ' CLng fails on empty or non-numeric label text and raises an error to the handler.
            ' Text such as "12" is stored as 12.
            .Item("ID") = CLng(Me.lblID.Text)


            ' The dichiarazione progressive comes straight from the first parameter, with no
            ' checks. Zero or negative values are stored as they are.
            .Item("PROGRESSIVO") = crg3Progressivo

            ' The company code comes from a member outside this method and is stored unchanged.
            .Item("CodiceAz") = CodAnaAzienda

            ' Dato(1) is written to CF as it is, with no conversion or check.
            .Item("CF") = Dato(1)

            ' progressivo MODULO
            .Item("MODULO") = crg3Modulo

            ' This is the first of several groups where each column takes the member of the same
            ' name. A column name not found in the table raises an error. If the handler resumes,
            ' that assignment is skipped and the rest still run.
            .Item("DC001024") = DC001024
            .Item("DC001025") = DC001025
            .Item("DC001026") = DC001026
            .Item("DC001027") = DC001027
            .Item("DC001028") = DC001028
            .Item("DC001029") = DC001029
            .Item("DC001030") = DC001030
            .Item("DC001031") = DC001031
            .Item("DC001032") = DC001032
            .Item("DC001033") = DC001033
            .Item("DC001034") = DC001034
            .Item("DC001035") = DC001035
            .Item("DC001036") = DC001036
            .Item("DC001037") = DC001037
            .Item("DC001038") = DC001038
            .Item("DC001039") = DC001039

            ' The DB6xx010 group follows the same one-to-one copy, from DB602010 through DB609010.
            .Item("DB602010") = DB602010
            .Item("DB603010") = DB603010
            .Item("DB604010") = DB604010
            .Item("DB605010") = DB605010
            .Item("DB606010") = DB606010
            .Item("DB607010") = DB607010
            .Item("DB608010") = DB608010
            .Item("DB609010") = DB609010

            ' DC001040 through DC001052 continue the DC columns. The numbers skip 053 to 073
            ' before the next block.
            .Item("DC001040") = DC001040
            .Item("DC001041") = DC001041
            .Item("DC001042") = DC001042
            .Item("DC001043") = DC001043
            .Item("DC001044") = DC001044
            .Item("DC001045") = DC001045
            .Item("DC001046") = DC001046
            .Item("DC001047") = DC001047
            .Item("DC001048") = DC001048
            .Item("DC001049") = DC001049
            .Item("DC001050") = DC001050
            .Item("DC001051") = DC001051
            .Item("DC001052") = DC001052

            ' DC001074 through DC001086 are copied in number order.
            .Item("DC001074") = DC001074
            .Item("DC001075") = DC001075
            .Item("DC001076") = DC001076
            .Item("DC001077") = DC001077
            .Item("DC001078") = DC001078
            .Item("DC001079") = DC001079
            .Item("DC001080") = DC001080
            .Item("DC001081") = DC001081
            .Item("DC001082") = DC001082
            .Item("DC001083") = DC001083
            .Item("DC001084") = DC001084
            .Item("DC001085") = DC001085
            .Item("DC001086") = DC001086

            ' DC001091 through DC001096 close the DC columns. 087 to 090 are not written, so those
            ' columns keep their NewRow defaults.
            .Item("DC001091") = DC001091
            .Item("DC001092") = DC001092
            .Item("DC001093") = DC001093
            .Item("DC001094") = DC001094
            .Item("DC001095") = DC001095
            .Item("DC001096") = DC001096

            ' For some numbers the DF block has an A and a B column in place of the plain 8xx
            ' column. For example, DF001A20 and DF001B20 stand where DF001820 would be. Each name
            ' has to match the table exactly.
            .Item("DF001801") = DF001801
            .Item("DF001802") = DF001802
            .Item("DF001803") = DF001803
            .Item("DF001804") = DF001804
            .Item("DF001805") = DF001805
            .Item("DF001806") = DF001806
            .Item("DF001807") = DF001807
            .Item("DF001808") = DF001808
            .Item("DF001809") = DF001809
            .Item("DF001810") = DF001810
            .Item("DF001811") = DF001811
            .Item("DF001812") = DF001812
            .Item("DF001813") = DF001813
            .Item("DF001814") = DF001814
            .Item("DF001815") = DF001815
            .Item("DF001816") = DF001816
            .Item("DF001817") = DF001817
            .Item("DF001818") = DF001818
            .Item("DF001819") = DF001819
            .Item("DF001A20") = DF001A20
            .Item("DF001B20") = DF001B20
            .Item("DF001A21") = DF001A21
            .Item("DF001B21") = DF001B21
            .Item("DF001A22") = DF001A22
            .Item("DF001B22") = DF001B22
            .Item("DF001823") = DF001823
            .Item("DF001824") = DF001824
            .Item("DF001825") = DF001825
            .Item("DF001826") = DF001826
            .Item("DF001827") = DF001827
            .Item("DF001828") = DF001828
            .Item("DF001829") = DF001829
            .Item("DF001830") = DF001830
            .Item("DF001831") = DF001831
            .Item("DF001832") = DF001832
            .Item("DF001833") = DF001833
            .Item("DF001834") = DF001834
            .Item("DF001A35") = DF001A35
            .Item("DF001B35") = DF001B35
            .Item("DF001A36") = DF001A36
            .Item("DF001B36") = DF001B36
            .Item("DF001A37") = DF001A37
            .Item("DF001B37") = DF001B37
            .Item("DF001838") = DF001838
            .Item("DF001839") = DF001839
            .Item("DF001840") = DF001840
            .Item("DF001841") = DF001841
            .Item("DF001842") = DF001842
            .Item("DF001843") = DF001843
            .Item("DF001844") = DF001844
            .Item("DF001845") = DF001845
            .Item("DF001846") = DF001846
            .Item("DF001847") = DF001847
            .Item("DF001848") = DF001848
            .Item("DF001849") = DF001849
            .Item("DF001850") = DF001850
            .Item("DF001851") = DF001851
            .Item("DF001852") = DF001852
            .Item("DF001853") = DF001853
            .Item("DF001854") = DF001854
            .Item("DF001855") = DF001855
            .Item("DF001856") = DF001856
            .Item("DF001A57") = DF001A57
            .Item("DF001B57") = DF001B57
            .Item("DF001A58") = DF001A58
            .Item("DF001B58") = DF001B58
            .Item("DF001A59") = DF001A59
            .Item("DF001B59") = DF001B59
            .Item("DF001860") = DF001860
            .Item("DF001861") = DF001861
            .Item("DF001862") = DF001862
            .Item("DF001863") = DF001863
            .Item("DF001864") = DF001864
            .Item("DF001865") = DF001865
            .Item("DF001866") = DF001866
            .Item("DF001867") = DF001867
            .Item("DF001868") = DF001868
            .Item("DF001869") = DF001869
            .Item("DF001870") = DF001870
            .Item("DF001871") = DF001871
            .Item("DF001872") = DF001872
            .Item("DF001873") = DF001873
            .Item("DF001874") = DF001874
            .Item("DF001A75") = DF001A75
            .Item("DF001B75") = DF001B75
            .Item("DF001876") = DF001876
            .Item("DF001877") = DF001877
            .Item("DF001878") = DF001878
            .Item("DF001879") = DF001879
            .Item("DF001880") = DF001880
            .Item("DF001881") = DF001881
            .Item("DF001882") = DF001882
            .Item("DF001A83") = DF001A83
            .Item("DF001B83") = DF001B83
            .Item("DF001884") = DF001884
            .Item("DF001885") = DF001885
            .Item("DF001886") = DF001886
            .Item("DF001887") = DF001887
            .Item("DF001888") = DF001888
            .Item("DF001889") = DF001889
            .Item("DF001890") = DF001890
            .Item("DF001891") = DF001891
            .Item("DF001892") = DF001892
            .Item("DF001893") = DF001893
            .Item("DF001894") = DF001894
            .Item("DF001895") = DF001895
            .Item("DF001A96") = DF001A96
            .Item("DF001B96") = DF001B96
            .Item("DF001A97") = DF001A97
            .Item("DF001B97") = DF001B97
            .Item("DF001898") = DF001898
            .Item("DF001899") = DF001899
            .Item("DF001900") = DF001900
            .Item("DF001901") = DF001901
            .Item("DF001902") = DF001902
            .Item("DF001903") = DF001903
            .Item("DF001904") = DF001904
            .Item("DF001905") = DF001905
            .Item("DF001906") = DF001906
            .Item("DF001907") = DF001907
            .Item("DF001908") = DF001908
            .Item("DF001909") = DF001909
            .Item("DF001910") = DF001910
            .Item("DF001911") = DF001911
            .Item("DF001912") = DF001912
            .Item("DF001913") = DF001913
            .Item("DF001914") = DF001914
            .Item("DF001915") = DF001915
            .Item("DF001916") = DF001916
            .Item("DF001917") = DF001917
            ' After DF001917 the block jumps to DF001920. DF001918 and DF001919 are not set here.
            .Item("DF001920") = DF001920

            ' DN001001 through DN001054 are copied in order. Unlike the other groups, the later
            ' ones are separated by blank lines.
            .Item("DN001001") = DN001001
            .Item("DN001002") = DN001002
            .Item("DN001003") = DN001003
            .Item("DN001004") = DN001004
            .Item("DN001005") = DN001005
            .Item("DN001006") = DN001006
            .Item("DN001007") = DN001007
            .Item("DN001008") = DN001008
            .Item("DN001009") = DN001009
            .Item("DN001010") = DN001010
            .Item("DN001011") = DN001011
            .Item("DN001012") = DN001012
            .Item("DN001013") = DN001013
            .Item("DN001014") = DN001014
            .Item("DN001015") = DN001015
            .Item("DN001016") = DN001016
            .Item("DN001017") = DN001017
            .Item("DN001018") = DN001018
            .Item("DN001019") = DN001019
            .Item("DN001020") = DN001020
            .Item("DN001021") = DN001021
            .Item("DN001022") = DN001022
            .Item("DN001023") = DN001023
            .Item("DN001024") = DN001024
            .Item("DN001025") = DN001025
            .Item("DN001026") = DN001026
            .Item("DN001027") = DN001027
            .Item("DN001028") = DN001028
            .Item("DN001029") = DN001029
            .Item("DN001030") = DN001030
            .Item("DN001031") = DN001031
            .Item("DN001032") = DN001032
            .Item("DN001033") = DN001033

            .Item("DN001034") = DN001034

            .Item("DN001035") = DN001035

            .Item("DN001036") = DN001036

            .Item("DN001037") = DN001037

            .Item("DN001038") = DN001038

            .Item("DN001039") = DN001039

            .Item("DN001040") = DN001040

            .Item("DN001041") = DN001041

            .Item("DN001042") = DN001042

            .Item("DN001043") = DN001043

            .Item("DN001044") = DN001044

            .Item("DN001045") = DN001045

            .Item("DN001046") = DN001046

            .Item("DN001047") = DN001047

            .Item("DN001048") = DN001048

            .Item("DN001049") = DN001049

            .Item("DN001050") = DN001050

            .Item("DN001051") = DN001051

            .Item("DN001052") = DN001052

            .Item("DN001053") = DN001053

            .Item("DN001054") = DN001054

            ' ANNOTAZIONI is the only value read through the basModulo qualifier rather than
            ' straight from the form's scope.
            .Item("ANNOTAZIONI") = basModulo.ANNOTAZIONI

            ' EndEdit commits all the proposed values at once, so any constraint violation delayed
            ' by BeginEdit shows up here and goes to the handler.
            .EndEdit()
        End With

            ' Exit Sub keeps the normal path from falling into the error handler below.
            Exit Sub

' The handler is reached only through On Error, with Err still holding the number and description
' of the failure.
errori:
' GestioneERRORE receives the error number, its description and a context string made of the form
' caption plus the method name. Any answer other than "N" resumes after the failing statement, so
' one bad column leaves that column at its default. On "N", execution reaches End, which stops the
' whole application, not just this method.
If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG3", False) <> "N" Then
    Resume Next
End If
End

End Sub

#End Region

End Class
