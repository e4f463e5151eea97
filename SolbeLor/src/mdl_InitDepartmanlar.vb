Option Compare Binary
Option Explicit On

Imports System.Data
Imports Microsoft.Data.Odbc
Imports MultiChart
Imports System.Math
Imports MultiChart.Legend

Module mdl_InitDepartmanlar
    ''' <summary>
    ''' Charts one month's cost, duration or call count per department as a 3D pie, fills the legend
    ''' and writes one total per department into lblInfo. The department, user-department,
    ''' user-internal and internal DataSets must be loaded first.
    ''' </summary>
    Public Sub InitDepartmanlar_01(ByRef mctChart As MultiChart.MultiChart, _
    ByRef lblInfoHead As Label, ByRef lblInfo As Label, ByRef lblHead As Label)

        ' Multi grafigin bir sonraki adimda olusturulabilmesi icin Common standart bir
        ' dataset olusturulur ve hem chartlar çizdirilir hem de textler oturtulur.
        ' Department dataview'i olusturulur.
        Dim dvdDepartments As New DataView(dtsDepartmanlar.Tables(0))
        ' Department_User iliskisinin dataview'i olusturulur.
        Dim dvdDepartmentUsers As New DataView(dtsKullaniciDepartman.Tables(0))
        ' User_Internal iliskisinin dataview'i olusturulur.
        Dim dvdUserInternals As New DataView(dtsKullaniciDahili.Tables(0))
        ' Internals tablosunun dataview'i olusturulur
        Dim dvdInternals As New DataView(dtsDahililer.Tables(0))

        Dim iEndDayOfMonth As Integer

        Dim intInternals() As DataRowView

        Dim intUserId As Integer

        Dim chrDataPeriods As New MultiChart.MultiChart.clsChart
        Dim chrDataCostsSum As New MultiChart.MultiChart.clsChart
        Dim point2D As New MultiChart.MultiChart.clsPoint2d
        Dim mPoints As New Collection

        ' dtNowM receives the year and dtNowY the month. Every later use keeps that order, e.g.
        ' DaysInMonth(year, month) and DateSerial(year, month, day).
        Dim dtNowY As Integer, dtNowM As Integer
        With dtDepartmanlar_Departman
            dtNowM = .Year
            dtNowY = .Month
            iEndDayOfMonth = Date.DaysInMonth(dtNowM, dtNowY)
        End With

        ' Burada process cagrilarindan önce yapmasi gereken islemleri
        ' gerceklestiriyor. Odbc DataReader'i tanimliyor.
        ' Ve yapmasi gerekenleri, kurmasi gerekenleri sirayla yapar.
        Dim odbcrdr As OdbcDataReader
        Dim myGroup As String

        ' Collection indexes start at 1, so removing item 1 until Count is 0 empties it.
        While mPoints.Count
            mPoints.Remove(1)
        End While

        Select Case gfxDepartmanlar_Departman
            Case GraphType.Cost
                ' strMonths is indexed from zero, hence the month minus one.
                lblHead.Text = strMonths(dtNowY - 1) + " " + CType(dtNowM, String) + " " & myDictionary("Chart Of Call Costs By Departments (YTL)")
                myGroup = "SUM(cost)"
            Case GraphType.Duration
                lblHead.Text = strMonths(dtNowY - 1) + " " + CType(dtNowM, String) + " " & myDictionary("Chart Of Call Durations By Departments (Hours)")
                ' Turns a callduration text of the form HH:MM:SS into seconds, e.g. 01:02:03 gives
                ' 3600 + 120 + 3 = 3723. The name of the substring function is taken from
                ' strSQLSubString.
                myGroup = "SUM(" + strSQLSubString + "(callduration, 1, 2) * 3600 + " + strSQLSubString + "(callduration, 4, 2) * 60 + " + strSQLSubString + "(callduration, 7, 2))"
            Case GraphType.Amount
                lblHead.Text = strMonths(dtNowY - 1) + " " + CType(dtNowM, String) + " " & myDictionary("Chart Of Number of Calls By Departments")
                myGroup = "COUNT(*)"
        End Select

        ' Bu sekilde özel tanimlanmis sort tipindeki kayitlar birbirine 
        ' dahil olmustur. sort tipi sadece siralamada lazim degildir.
        ' Buna burada da ihtiyacimiz olur. Siralama yerine filtreleme ve 
        ' arama kriteri olarak baskalarinin nesne durumlarida tanimlanir.
        dvdDepartments.Sort = "department"
        ' Find and FindRows search on the Sort column, so these sorts must be set before the loop.
        ' Sorting departments by name also fixes the slice order and the X index i.
        dvdDepartmentUsers.Sort = "dep_id"
        dvdUserInternals.Sort = "usr_id"
        dvdInternals.Sort = "id"

        Dim arrDepartmentUsers() As DataRowView

        ' Department kadar dönüyor.
        For i As Integer = 0 To dvdDepartments.Count - 1
            ' Department_User dataview'inden her departmanin icinde 
            ' bulunan userlari buluyor ve buluyor ki sonra.
            arrDepartmentUsers = dvdDepartmentUsers.FindRows(dvdDepartments(i).Row("id"))

            Dim strInternal_List As String = ""

            ' Bir departmana ait userlar kadar dönüyor.
            For x As Integer = 0 To arrDepartmentUsers.GetLength(0) - 1
                intUserId = CType(arrDepartmentUsers(x)("usr_id"), Integer)

                ' Bir userin bütün dahilileri userlari dönüyor.
                intInternals = dvdUserInternals.FindRows(intUserId)
                For y As Integer = 0 To intInternals.GetLength(0) - 1
                    Dim resultret As Integer = CType(intInternals(y)("int_id"), Integer)

                    ' userin dahililerini bulduktan sonra bunlar internals_tablosunda varsa onlarin da dahilisini bulup aliyor
                    ' ve bunlari bir khm birbirlerine fullerken bir or ile birlesiyorlar ve de bunlar
                    ' ekleniyor bir sonraki dahilinin arkasina.
                    If dvdInternals.Find(resultret) >= 0 Then
                        Dim x_internal As String = CType(dvdInternals(dvdInternals.Find(resultret)).Row("internal"), String)

                        ' Standartlar oturtulup arama kriterleri olusturuluyor.
                        strInternal_List = strInternal_List + "internal = '" + x_internal.Replace("'", "''") + "' OR "
                        ' Ayni bu sekilde user'larin diger dahilileri olusturuluyor.
                    End If

                Next
            Next

            ' Removes the trailing " OR " (4 characters), giving e.g. "(internal = '101' OR
            ' internal = '102')". With no internals, "0=1" matches no rows, so the department
            ' still gets a point with value 0. The query then covers the first day from 00:00:00
            ' to the last day at 23:59:59.
            If strInternal_List.Length > 0 Then
                strInternal_List = "(" + strInternal_List.Substring(0, strInternal_List.Length - 4) + ")"
            Else
                strInternal_List = "0=1"
            End If

            ' Tanimli olan dahililerin secilen aydaki tutarlarini da eklemeliyiz artik.
            odbcrdr = ExecuteQuery("SELECT " + myGroup + " FROM sec_log1 " + _
                    "WHERE " + strInternal_List + " AND calldatetime BETWEEN '" + _
                    Format(DateSerial(CInt(dtNowM), CInt(dtNowY), 1), "yyyy-MM-dd") + _
                    " 00:00:00' AND '" + _
                    Format(DateSerial(CInt(dtNowM), CInt(dtNowY), iEndDayOfMonth), "yyyy-MM-dd") + _
                    " 23:59:59'", oc1)

            ' The point value is later converted to Integer, so a total above Integer.MaxValue
            ' throws an OverflowException.
            Dim iCostresult As Long

            ' The aggregate query yields one row. SUM over no rows gives NULL, which fails
            ' IsNumeric and is charted as 0, the same as a missing reader.
            If Not IsNothing(odbcrdr) Then
                odbcrdr.Read()
                ' Odbc Data Ready'tan result'a aktariliyor ve bununla adetler
                ' toplanmaya baslaniyor.
                If IsNumeric(odbcrdr.Item(0)) Then
                    Select Case gfxDepartmanlar_Departman
                        Case GraphType.Cost
                            ' Conversion to Long rounds to the nearest whole number with halves to
                            ' even, so fractional amounts are not charted.
                            iCostresult = CType(ValInvariant(odbcrdr.Item(0)), Long)
                        Case GraphType.Duration
                            ' Seconds are shown as whole hours, e.g. 5400 s is 1.5 and rounds to
                            ' 2, while 9000 s is 2.5 and also rounds to 2.
                            iCostresult = CType(Val(odbcrdr.Item(0) & vbNullString) / 3600, Long)
                        Case GraphType.Amount
                            iCostresult = CType(Val(odbcrdr.Item(0) & vbNullString), Long)
                    End Select
                Else
                    iCostresult = 0
                End If

                odbcrdr.Close()
            Else
                iCostresult = 0
            End If

            ' Bu kisimda bulunan ücretler tek bir collection'a aktariliyor. Daha sonra da
            ' bunlar chartlara tasarlaniliyor.
            ' First, amount second.
            mPoints.Add(New MultiChart.MultiChart.clsPoint2d(i, _
            CType(iCostresult, Integer), _
            CType(dvdDepartments(i).Row("department"), String), ""))
        Next

        ' Aktarilan bu degerlerden grafiklerin önce ortak nesneleri hazirlaniyor.
        With chrDataPeriods
            .Clear()
            .AddPoints(mPoints)
            .SetDefaultBounds()
            ' Grid araliklari satir sütun araliklari ayarlanliyor.
            .StepX = 2
            .StepY = Max(1, .MaxY / 10)
            ' Maksimumu minumumu oturtuyoruz.
            .MinY = 0
            .MaxY = Max(1, .MaxY * 1.1)
            ' Ebat olayi degistiriliyor. Burasini göz önüne alalim.
            .PercentOfPaddingH = 6
            ' Bir bar chart olusturuluyor.
            .ChartType = MultiChart.MultiChart.clsChart.ChartTypes.Bar
            ' Point'leri göster seceneginde true dönderiyor.
            .ShowPoints = True
            ' Lines'lari gösterme seceneginde false dönderiyor.
            .ShowLines = False
            ' Curves'u göstersin seceneginde true dönderiyor.
            .ShowCurves = True
            ' Multicolor olsun seceneginde false dönderiyor.
            .MultiColor = False
            ' Axis'sizligi göstermek icin false.
            .ShowAxis = False
            'devirme paraneteleri.
            .DrawBarLike = True
        End With
        With chrDataCostsSum
            .Clear()
            .AddPoints(mPoints)
            .SetDefaultBounds()
            ' The grid step is a tenth of the largest value but at least 1, and MaxY gets 10%
            ' headroom. With all values 0 both stay at 1; a largest value of 200 gives a step of
            ' 20 and a top of 220. SetDefaultBounds must run first, and StepY is taken before MaxY
            ' is raised.
            .StepY = Max(1, .MaxY / 10)
            ' Maksimumu minumumu oturtuyoruz.
            .MinY = 0
            .MaxY = Max(1, .MaxY * 1.1)
            ' Ebat olayi degistiriliyor. Burasini göz önüne alalim.
            .PercentOfPaddingH = 6
            .ChartType = MultiChart.MultiChart.clsChart.ChartTypes.Pie3D
            .FillStyle = MultiChart.MultiChart.clsChart.FillTypes.Solid
            ' Multicolor olsun seceneginde true dönderiyor.
            .MultiColor = True
            .ShowLabels = False
        End With

        ' Burasi en faciali geliyor. MultiChart. nesnesi tanimlanir ve mctChart'tan dogrudan veri atanir.
        With mctChart
            With .myLegend
                .VirtualHeight = 96
                .Clear()
                For i As Integer = 1 To mPoints.Count
                    ' Legend colours come from the pie chart so they match its slices.
                    ' ColorOfElement is zero-based while the Collection is one-based, hence i - 1.
                    .Legends.Add(New MultiChart.Legend.clsLegend(chrDataCostsSum.ColorOfElement(i - 1), CType(mPoints.Item(i), MultiChart.MultiChart.clsPoint2d).labelX))
                Next
                .BuildLegends()
            End With
            .Clear()
            .Chart.Add(chrDataCostsSum)
            ' Chart'ta bulunan value'nin ayarlandigi yer atama antamasi yapiyor.
            ' : # YTL gibi bisey yapiyor.
            Select Case gfxDepartmanlar_Departman
                Case GraphType.Cost
                    .SetMaskFormat("|: # " & myDictionary("YTL."))
                Case GraphType.Duration
                    .SetMaskFormat("|: # " & myDictionary("Hour"))
                Case GraphType.Amount
                    .SetMaskFormat("|: # " & myDictionary("Number"))
            End Select
            .ShowLegend = True
            .Refresh()
        End With

        Dim metrekup_birim As String

        ' Daha sonrada asagida text ve value gecisleri daha rahat olmasi icin string ve stackdepth olusturucaz.
        ' Ilk önce value icin.
        Select Case gfxDepartmanlar_Departman
            Case GraphType.Cost
                lblInfoHead.Text = myDictionary("Department Call Costs")
                metrekup_birim = myDictionary("YTL.")
            Case GraphType.Duration
                lblInfoHead.Text = myDictionary("Department Call Durations")
                metrekup_birim = myDictionary("Hour")
            Case GraphType.Amount
                lblInfoHead.Text = myDictionary("Department Number of Calls")
                metrekup_birim = myDictionary("Number")
        End Select

        ' Baslangic icin stack depth aliniyor degisken islemleri.
        Dim stackDepth As Integer = 10

        ' Ayrica buna benzer, veri olusturulmak istenilen labelin text ve veri eslesmeleri saglanmali
        ' Point'ler aliniyor ve bu saglaniyor. Bakalim.
        With lblInfo
            .Text = ""
            ' stackDepth counts text lines for the label height at 13 pixels per line: 10 plus 2,
            ' plus 1 per department and 2 per blank separator. Three departments give 10 + 2 + 3 +
            ' 4 = 19 lines, or 247 pixels; no departments give 156.
            stackDepth = stackDepth + 2
            Dim i As Integer
            For i = 1 To mPoints.Count
                point2D = CType(mPoints.Item(i), MultiChart.MultiChart.clsPoint2d)
                .Text = .Text & (point2D.labelX + " " & myDictionary("Department#") & ":" & vbCrLf & _
                        CType(point2D.Y, String) & " " & metrekup_birim)
                stackDepth = stackDepth + 1
                If i <> mPoints.Count Then
                    .Text = .Text + vbCrLf + vbCrLf
                    stackDepth = stackDepth + 2
                End If
            Next i
            .Height = stackDepth * 13
        End With

        ' Bu kisimda kullanilan dataview'lar dispose edilir.
        ' Yapilmasi sart degil ama optimize edilir.
        odbcrdr = Nothing
        dvdInternals.Dispose()
        dvdDepartments.Dispose()
        dvdDepartmentUsers.Dispose()
        dvdUserInternals.Dispose()

    End Sub
End Module
