' Defines the XML layout for sheet-pile and tie-member settings, using Japanese element names, and
' moves the pile part between the model and a Shift-JIS file through XmlSerializer. Set_Write_XML
' saves: it sizes the shared XML_NORNELOR with Init, fills it from NORNELOR with GET_XML_KZI_Data,
' then writes it with Save_XML. Open_XML loads a file and replaces the whole object, after which
' SET_XML_KZI_Data copies the pile fields back into a model record. Init has to come before
' GET_XML_KZI_Data, because Init allocates the arrays that the copy loop indexes from 0 to 20.
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Text

Module XML_Include
    ''' <summary>
    ''' This one shared instance is reused by every save. Init only resizes arrays, so scalar fields
    ''' the copy routines never set, such as Data_SW and the Tai values, keep their last values.
    ''' </summary>
    Public XML_NORNELOR As New XML_AS_Data
End Module

''' <summary>
''' Root element of the file. XmlSerializer writes its public fields and rebuilds it through the
''' implicit parameterless constructor, which runs the As New initializers.
''' </summary>
Public Class XML_AS_Data

    <XmlElement("矢板諸元")>
    Public Kzi As New XML_Kozi_Joken                    ' 矢板の諸元
    <XmlElement("タイ材諸元")>
    Public Tai As New XML_Taizai_Joken                  ' タイ材の諸元

    ''' <summary>
    ''' Only allocates arrays and leaves scalar fields as they are. On a fresh object, skipping it
    ''' leaves kkt, kyno, ayno, Tz and Hrs.sw as Nothing, and the copy code then fails.
    ''' </summary>
    Public Sub Init()
        Kzi.Init()
        Tai.Init()
    End Sub

    Public Class XML_Kozi_Joken

        <XmlElement("データの有無")>
        Public Data_SW As Integer                       ' データの有無（=0:なし、=1:あり）
        <XmlElement("矢板形式")>
        Public yit_sw As Integer                        ' 矢板形式
        <XmlElement("U形矢板種類")>
        Public ugt_sw As Integer                        ' Ｕ形矢板種類
        <XmlElement("許容応力度SW-U形_Z形")>
        Public sgm_sw00 As Integer                      ' 許容応力度ＳＷ－Ｕ形_Ｚ形
        <XmlElement("許容応力度SW-鋼管矢板")>
        Public sgm_sw01 As Integer                      ' 許容応力度ＳＷ－鋼管矢板
        <XmlElement("許容応力度SW-ハット形")>
        Public sgm_sw02 As Integer                      ' 許容応力度ＳＷ－ハット形
        <XmlElement("許容応力度_常時")>
        Public sgm00 As Double                          ' 許容応力度(Mpa) 常時
        <XmlElement("許容応力度_地震時")>
        Public sgm01 As Double                          ' 許容応力度(Mpa) 地震時
        <XmlElement("降伏応力度")>
        Public sgm02 As Double                          ' 降伏応力度(Mpa)
        <XmlElement("ヤング係数")>
        Public Es As Double                             ' 弾性係数

        ''' <summary>
        ''' ny and the kky_ members are structures held in fields, so a call like ny.Init(100)
        ''' changes the stored value in place. As properties, the same calls would act on a
        ''' temporary copy.
        ''' </summary>
        <XmlElement("任意矢板")>
        Public ny As NiniYaita_Joken                    ' 任意矢板
        Public Structure NiniYaita_Joken                ' 任意矢板
            <XmlElement("既存矢板データ数")>
            Public kycc As Integer                          ' 既存矢板枚数設定時（データ数）
            <XmlElement("既存矢板")>
            Public kyno() As Integer                        ' 既存矢板枚数設定時にチェックされている矢板
            <XmlElement("追加矢板データ数")>
            Public aycc As Integer                          ' 追加矢板枚数設定時（データ数）
            <XmlElement("追加矢板")>
            Public ayno() As Integer                        ' 追加矢板枚数設定時にチェックされている矢板
            ''' <summary>
            ''' ReDim arr(n) makes n+1 elements, so Init(100) gives indices 0 to 100 and discards
            ''' any old contents.
            ''' </summary>
            Public Sub Init(ByVal n)
                ReDim kyno(n)                               ' 既存矢板枚数設定時にチェックされている矢板
                ReDim ayno(n)                               ' 追加矢板枚数設定時にチェックされている矢板
            End Sub
        End Structure

        <XmlElement("鋼管矢板設定形式")>
        Public Ktlog As Integer                         ' 鋼管矢板　設定形式（[0]:直接入力、[1]:カタログA（新日鉄住金[九州（株）小倉]）、[2]:カタログB（ＪＦＥ設計[福岡支店]））
        <XmlElement("鋼管矢板_直接入力")>
        Public kky_0 As Kokan_Joken                     ' 鋼管矢板入力データ　直接入力
        <XmlElement("鋼管矢板_カタログA_新日鉄住金")>
        Public kky_1 As Kokan_Joken                     ' 鋼管矢板入力データ　カタログA（新日鉄住金[九州（株）小倉]）
        <XmlElement("鋼管矢板_カタログB_JFE設計")>
        Public kky_2 As Kokan_Joken                     ' 鋼管矢板入力データ　カタログB（ＪＦＥ設計[福岡支店]）

        Public Structure Kokan_Joken
            <XmlElement("鋼管矢板数")>
            Public count As Integer                         ' 登録数
            <XmlElement("鋼管矢板")>
            Public kkt() As Kokan_Joken_Data                ' 鋼管データ
            ''' <summary>
            ''' ReDim kkt(n) makes n+1 entries, so Init(20) gives indices 0 to 20, the exact range
            ''' the XML_AS_Property loops walk. Each entry's no is preset to its index.
            ''' </summary>
            Public Sub Init(ByVal n)
                ReDim kkt(n)                                    ' 鋼管データ
                For i As Integer = 0 To kkt.Length - 1
                    kkt(i).no = i                           ' No
                Next
            End Sub

        End Structure

        Public Structure Kokan_Joken_Data
            <XmlElement("配列番号")>
            Public no As Integer                            ' No
            <XmlElement("矢板継手の種類")>
            Public tg As Integer                            ' 継手
            <XmlElement("外径")>
            Public gk As Double                             ' 外径
            <XmlElement("肉厚")>
            Public at As Double                             ' 厚さ
            <XmlElement("継手有効間隔_直接入力")>
            Public ty As Double                             ' 継手有効間隔（直接入力）(m)
            <XmlElement("m当たりの断面二次モーメント")>
            Public m_I As Double                            ' 断面二次モーメント
            <XmlElement("m当たりの断面係数")>
            Public m_Z As Double                            ' 断面係数
            <XmlElement("m当たりの断面積")>
            Public m_A As Double                            ' 断面積
        End Structure

        ''' <summary>
        ''' XML_AS_Property needs at least 21 entries in each kky_ array. kyno and ayno are replaced
        ''' by clones there, so their final length follows the model's arrays and not 100.
        ''' </summary>
        Public Sub Init()
            ny.Init(100)
            kky_0.Init(20)
            kky_1.Init(20)
            kky_2.Init(20)
        End Sub
    End Class

    Public Class XML_Taizai_Joken

        Public Structure Select_Data
            <XmlElement("選択項目")>
            Public sw() As Integer
            Public Sub Init()
                ReDim sw(100)
            End Sub
            ''' <summary>
            ''' Clone gives this instance its own array, so later edits to mSd.sw do not show
            ''' through here. The call throws NullReferenceException if mSd.sw is Nothing.
            ''' </summary>
            Public Sub Copy(ByVal mSd As XML_AS_Data.XML_Taizai_Joken.Select_Data)
                sw = CType(mSd.sw.Clone(), Integer())
            End Sub
        End Structure

        <XmlElement("タイ材種類")>
        Public tai_sw As Integer                        ' タイ材の種類
        <XmlElement("タイロッド種類")>
        Public tirdd_sw As Integer                      ' タイロッドの種類

        <XmlElement("タイ材取付間隔設定方法")>
        Public tdist_sw As Integer                      ' タイ材取付間隔設定方法
        <XmlElement("矢板枚数-タイ材取付間隔")>
        Public tymsu As Double                          ' 矢板枚数-タイ材取付間隔
        <XmlElement("タイ材取付間隔_直接入力")>
        Public tdist As Double                          ' タイ材取付間隔（直接入力）(m)
        <XmlElement("タイ材の傾斜角")>
        Public tkaku As Double                          ' タイ材の傾斜角（水平を0度とする）

        <XmlElement("タイ材")>
        Public Tz() As Select_Data                      ' 各タイ材の選択状態

        <XmlElement("高引張鋼_許容応力度_常時")>
        Public sgmT00 As Double                         ' 高張力鋼　許容応力度 常時
        <XmlElement("高引張鋼_許容応力度_地震時")>
        Public sgmT01 As Double                         ' 高張力鋼　許容応力度 地震時
        <XmlElement("高引張鋼_降伏応力度")>
        Public sgmT02 As Double                         ' 高張力鋼　降伏応力度

        <XmlElement("SS鋼_許容応力度_常時_径40mm以下")>
        Public sgsT00 As Double                         ' ＳＳ鋼　許容応力度 常時 径40mm以下
        <XmlElement("SS鋼_許容応力度_常時_径40mm以上")>
        Public sgsT01 As Double                         ' ＳＳ鋼　許容応力度 常時 径40mm以上
        <XmlElement("SS鋼_許容応力度_地震時_径40mm以下")>
        Public sgsT02 As Double                         ' ＳＳ鋼　許容応力度 地震時 径40mm以下
        <XmlElement("SS鋼_許容応力度_地震時_径40mm以上")>
        Public sgsT03 As Double                         ' ＳＳ鋼　許容応力度 地震時 径40mm以上
        <XmlElement("SS鋼_降伏応力度_径40mm以下")>
        Public sgsT04 As Double                         ' ＳＳ鋼　降伏応力度 径40mm以下
        <XmlElement("SS鋼_降伏応力度_径40mm以上")>
        Public sgsT05 As Double                         ' ＳＳ鋼　降伏応力度 径40mm以上

        <XmlElement("タイブル_タイケーブル_タイロープの許容荷重の取り扱い_常時")>
        Public swTr00 As Integer                        ' タイブル・タイケーブル・タイロープの許容荷重の取り扱い[0]/単独の値か[1]/両者の値か（常時）
        <XmlElement("タイブル_タイケーブル_タイロープの許容荷重の取り扱い_地震時")>
        Public swTr01 As Integer                        ' タイブル・タイケーブル・タイロープの許容荷重の取り扱い[0]/単独の値か[1]/両者の値か（地震時）
        <XmlElement("照査用特性値")>
        Public sw_TysTyk As Integer                     ' 照査用特性値　張出し点（テンションアンカーを含む支点位置）[0] ／最大応力発生点         [1]

        <XmlElement("腹起し")>
        Public Hrs As Select_Data                       ' 腹起しのデータ
        ''' <summary>
        ''' These element names repeat ones used in XML_Kozi_Joken, but they do not clash because
        ''' each sits under its own parent element.
        ''' </summary>
        <XmlElement("許容応力度_常時")>
        Public sgmH00 As Double                         ' 腹起し 許容応力度 常時
        <XmlElement("許容応力度_地震時")>
        Public sgmH01 As Double                         ' 腹起し 許容応力度 地震時
        <XmlElement("降伏応力度")>
        Public sgmH02 As Double                         ' 腹起し 降伏応力度

        Public Sub Init()
            Hrs.Init()
            ' ReDim Tz(3) gives four tie entries, and each one gets a 101-entry sw.
            ReDim Tz(3)
            For i As Integer = 0 To Tz.Length - 1
                Tz(i).Init()
            Next
        End Sub
    End Class

End Class

Module XML_AS_IO

    Public Sub Set_Write_XML(ByVal SaveFileName As String)

        '　XMLファイルへの書き込み

        XML_NORNELOR.Init()

        ' GET_XML_KZI_Data only reads NORNELOR; XML_NORNELOR is the object that receives the
        ' values.
        XML_AS_Property.GET_XML_KZI_Data(XML_NORNELOR, NORNELOR)          ' 矢板諸元データのＸＭＬ変換

        ' Exceptions from Save_XML are not caught here, so they reach the caller of Set_Write_XML.
        Save_XML(XML_NORNELOR, SaveFileName)

    End Sub

    ''' <summary>
    ''' The file is truncated on open and written in Shift-JIS. Any failure is rethrown to the caller;
    ''' if serialization fails midway the file is left partly written.
    ''' </summary>
    Public Sub Save_XML(ByVal XML As XML_AS_Data, ByVal SaveFileName As String)

        Try

            Dim serializer = New System.Xml.Serialization.XmlSerializer(GetType(XML_AS_Data))

            ' Open_XML decodes with the same Shift-JIS encoding; changing one without the other
            ' garbles the Japanese element names.
            Using sw As New System.IO.StreamWriter(SaveFileName, False, System.Text.Encoding.GetEncoding("Shift-JIS"))

                serializer.Serialize(sw, XML)

            End Using

        Catch ex As Exception

            SaveFileName = ""
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' XML is replaced only after Deserialize succeeds; on any failure the caller's object stays as
    ''' it was and the error is rethrown to the caller. Arrays absent from the file come back as
    ''' Nothing, and array lengths follow the element count in the file, not the Init sizes.
    ''' </summary>
    Public Sub Open_XML(ByRef XML As XML_AS_Data, ByVal OpenFileName As String)

        Try

            Dim serializer = New System.Xml.Serialization.XmlSerializer(GetType(XML_AS_Data))

            ' The XmlReader is handed already-decoded text, so the encoding named in the file's
            ' XML declaration is ignored and the bytes are always decoded as Shift-JIS.
            Using sr As New System.IO.StreamReader(OpenFileName, System.Text.Encoding.GetEncoding("Shift-JIS"))

                Dim settings As New XmlReaderSettings()
                ' A DOCTYPE makes the reader throw, which the Catch below rethrows with XML
                ' unchanged.
                settings.DtdProcessing = DtdProcessing.Prohibit
                ' With no resolver set, no external resource named in the document is fetched.
                settings.XmlResolver = Nothing
                Using xr As XmlReader = XmlReader.Create(sr, settings)
                    XML = CType(serializer.Deserialize(xr), XML_AS_Data)
                End Using

            End Using

        Catch ex As Exception

            OpenFileName = ""
            Throw
        End Try
    End Sub

End Module

Module XML_AS_Property

    ''' <summary>
    ''' Copies file data into the model, the reverse of GET_XML_KZI_Data. SDY is ByRef so the writes
    ''' reach the caller's variable even if its type is a structure. kyno and ayno must be present,
    ''' and every kkt array must hold at least 21 entries; Open_XML sizes all of these from the
    ''' file.
    ''' </summary>
    Public Sub SET_XML_KZI_Data(ByVal XML As XML_AS_Data, ByRef SDY As Include.DblYaita_Data)

        SDY.Kzi.yit_sw = XML.Kzi.yit_sw

        SDY.Kzi.ugt_sw = XML.Kzi.ugt_sw

        ' Index i pairs sgm_sw(i) and sgm(i) with the fields of the same suffix: 0 goes to
        ' sgm_sw00/sgm00, 1 to sgm_sw01/sgm01, 2 to sgm_sw02/sgm02. GET_XML_KZI_Data uses the same
        ' pairing, so a round trip keeps each value in its slot.
        Dim i As Integer = 0
        SDY.Kzi.sgm_sw(i) = XML.Kzi.sgm_sw00
        SDY.Kzi.sgm(i) = XML.Kzi.sgm00

        i = i + 1
        SDY.Kzi.sgm_sw(i) = XML.Kzi.sgm_sw01
        SDY.Kzi.sgm(i) = XML.Kzi.sgm01

        i = i + 1
        SDY.Kzi.sgm_sw(i) = XML.Kzi.sgm_sw02
        SDY.Kzi.sgm(i) = XML.Kzi.sgm02

        SDY.Kzi.Es = XML.Kzi.Es

        SDY.Kzi.ny.kycc = XML.Kzi.ny.kycc
        ' Clone gives the model its own arrays, so later edits on one side do not appear on the
        ' other. The copied length is whatever the file held.
        SDY.Kzi.ny.kyno = CType(XML.Kzi.ny.kyno.Clone(), Integer())
        SDY.Kzi.ny.aycc = XML.Kzi.ny.aycc
        SDY.Kzi.ny.ayno = CType(XML.Kzi.ny.ayno.Clone(), Integer())

        SDY.Kzi.Ktlog = XML.Kzi.Ktlog

        ' kky(k) for k = 0, 1 and 2 lines up with kky_0, kky_1 and kky_2, the three input sets
        ' that Ktlog selects between.
        Dim k As Integer = 0
        SDY.Kzi.kky(k).count = XML.Kzi.kky_0.count
        k = 1
        SDY.Kzi.kky(k).count = XML.Kzi.kky_1.count
        k = 2
        SDY.Kzi.kky(k).count = XML.Kzi.kky_2.count

        ' Walks all 21 slots from 0 to 20 regardless of count, so unused entries are copied too.
        ' The model's per-field arrays must also reach index 20.
        For i = 0 To 20
            k = 0
            SDY.Kzi.kky(k).gk(i) = XML.Kzi.kky_0.kkt(i).gk
            SDY.Kzi.kky(k).at(i) = XML.Kzi.kky_0.kkt(i).at
            SDY.Kzi.kky(k).tg(i) = XML.Kzi.kky_0.kkt(i).tg
            SDY.Kzi.kky(k).ty(i) = XML.Kzi.kky_0.kkt(i).ty
            SDY.Kzi.kky(k).m_I(i) = XML.Kzi.kky_0.kkt(i).m_I
            SDY.Kzi.kky(k).m_Z(i) = XML.Kzi.kky_0.kkt(i).m_Z
            SDY.Kzi.kky(k).m_A(i) = XML.Kzi.kky_0.kkt(i).m_A

            k = 1
            SDY.Kzi.kky(k).gk(i) = XML.Kzi.kky_1.kkt(i).gk
            SDY.Kzi.kky(k).at(i) = XML.Kzi.kky_1.kkt(i).at
            SDY.Kzi.kky(k).tg(i) = XML.Kzi.kky_1.kkt(i).tg
            SDY.Kzi.kky(k).ty(i) = XML.Kzi.kky_1.kkt(i).ty
            SDY.Kzi.kky(k).m_I(i) = XML.Kzi.kky_1.kkt(i).m_I
            SDY.Kzi.kky(k).m_Z(i) = XML.Kzi.kky_1.kkt(i).m_Z
            SDY.Kzi.kky(k).m_A(i) = XML.Kzi.kky_1.kkt(i).m_A

            k = 2
            SDY.Kzi.kky(k).gk(i) = XML.Kzi.kky_2.kkt(i).gk
            SDY.Kzi.kky(k).at(i) = XML.Kzi.kky_2.kkt(i).at
            SDY.Kzi.kky(k).tg(i) = XML.Kzi.kky_2.kkt(i).tg
            SDY.Kzi.kky(k).ty(i) = XML.Kzi.kky_2.kkt(i).ty
            SDY.Kzi.kky(k).m_I(i) = XML.Kzi.kky_2.kkt(i).m_I
            SDY.Kzi.kky(k).m_Z(i) = XML.Kzi.kky_2.kkt(i).m_Z
            SDY.Kzi.kky(k).m_A(i) = XML.Kzi.kky_2.kkt(i).m_A

        Next i

    End Sub

    ''' <summary>
    ''' Copies the model into the XML object. Call Init on XML first, because the loop below writes
    ''' into kkt(0) to kkt(20) and does not allocate them.
    ''' </summary>
    Public Sub GET_XML_KZI_Data(ByRef XML As XML_AS_Data, ByVal SDY As Include.DblYaita_Data)

        XML.Kzi.yit_sw = SDY.Kzi.yit_sw

        XML.Kzi.ugt_sw = SDY.Kzi.ugt_sw

        Dim i As Integer = 0
        XML.Kzi.sgm_sw00 = SDY.Kzi.sgm_sw(i)
        XML.Kzi.sgm00 = SDY.Kzi.sgm(i)

        i = i + 1
        XML.Kzi.sgm_sw01 = SDY.Kzi.sgm_sw(i)
        XML.Kzi.sgm01 = SDY.Kzi.sgm(i)

        i = i + 1
        XML.Kzi.sgm_sw02 = SDY.Kzi.sgm_sw(i)
        XML.Kzi.sgm02 = SDY.Kzi.sgm(i)

        XML.Kzi.Es = SDY.Kzi.Es

        XML.Kzi.ny.kycc = SDY.Kzi.ny.kycc
        XML.Kzi.ny.kyno = CType(SDY.Kzi.ny.kyno.Clone(), Integer())
        XML.Kzi.ny.aycc = SDY.Kzi.ny.aycc
        XML.Kzi.ny.ayno = CType(SDY.Kzi.ny.ayno.Clone(), Integer())

        XML.Kzi.Ktlog = SDY.Kzi.Ktlog

        Dim k As Integer = 0
        XML.Kzi.kky_0.count = SDY.Kzi.kky(k).count
        k = 1
        XML.Kzi.kky_1.count = SDY.Kzi.kky(k).count
        k = 2
        XML.Kzi.kky_2.count = SDY.Kzi.kky(k).count

        ' no is rewritten with the loop index, so the saved 配列番号 matches the entry's position even
        ' when the object came from a file.
        For i = 0 To 20
            k = 0
            XML.Kzi.kky_0.kkt(i).no = i
            XML.Kzi.kky_0.kkt(i).gk = SDY.Kzi.kky(k).gk(i)
            XML.Kzi.kky_0.kkt(i).at = SDY.Kzi.kky(k).at(i)
            XML.Kzi.kky_0.kkt(i).tg = SDY.Kzi.kky(k).tg(i)
            XML.Kzi.kky_0.kkt(i).ty = SDY.Kzi.kky(k).ty(i)
            XML.Kzi.kky_0.kkt(i).m_I = SDY.Kzi.kky(k).m_I(i)
            XML.Kzi.kky_0.kkt(i).m_Z = SDY.Kzi.kky(k).m_Z(i)
            XML.Kzi.kky_0.kkt(i).m_A = SDY.Kzi.kky(k).m_A(i)

            k = 1
            XML.Kzi.kky_1.kkt(i).no = i
            XML.Kzi.kky_1.kkt(i).gk = SDY.Kzi.kky(k).gk(i)
            XML.Kzi.kky_1.kkt(i).at = SDY.Kzi.kky(k).at(i)
            XML.Kzi.kky_1.kkt(i).tg = SDY.Kzi.kky(k).tg(i)
            XML.Kzi.kky_1.kkt(i).ty = SDY.Kzi.kky(k).ty(i)
            XML.Kzi.kky_1.kkt(i).m_I = SDY.Kzi.kky(k).m_I(i)
            XML.Kzi.kky_1.kkt(i).m_Z = SDY.Kzi.kky(k).m_Z(i)
            XML.Kzi.kky_1.kkt(i).m_A = SDY.Kzi.kky(k).m_A(i)

            k = 2
            XML.Kzi.kky_2.kkt(i).no = i
            XML.Kzi.kky_2.kkt(i).gk = SDY.Kzi.kky(k).gk(i)
            XML.Kzi.kky_2.kkt(i).at = SDY.Kzi.kky(k).at(i)
            XML.Kzi.kky_2.kkt(i).tg = SDY.Kzi.kky(k).tg(i)
            XML.Kzi.kky_2.kkt(i).ty = SDY.Kzi.kky(k).ty(i)
            XML.Kzi.kky_2.kkt(i).m_I = SDY.Kzi.kky(k).m_I(i)
            XML.Kzi.kky_2.kkt(i).m_Z = SDY.Kzi.kky(k).m_Z(i)
            XML.Kzi.kky_2.kkt(i).m_A = SDY.Kzi.kky(k).m_A(i)

        Next i

    End Sub

    Public Sub SET_XML_TAI_Data(ByVal XML As XML_AS_Data, ByRef SDY As Include.DblYaita_Data)

    End Sub

    Public Sub GET_XML_TAI_Data(ByRef XML As XML_AS_Data, ByVal SDY As Include.DblYaita_Data)

    End Sub

End Module
