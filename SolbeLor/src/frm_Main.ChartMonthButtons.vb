Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Genel_GenelPrevious_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Genel_GenelPrevious.Click
        ' Each chart keeps its own month field, so stepping one panel leaves the others where they
        ' are. AddMonths clamps the day to the target month's length. For example, 31 March back
        ' one month gives 28 or 29 February, and forward again gives 28 or 29 March, not 31.
        dtGenel_Genel = dtGenel_Genel.AddMonths(-1)
        ' Previous steps back from whatever day the field holds. After Current on 31 May, one
        ' press gives 30 April. AddMonths throws ArgumentOutOfRangeException if the result would
        ' fall before year 1, and nothing in this handler catches it.
        InitGenel_01(mct_Genel_FirmaGenel, lbl_Genel_GenelInfoHead, lbl_Genel_GenelInfo, lbl_Genel_FirmaGenel)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Genel_GenelNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Genel_GenelNext.Click
        ' No upper bound is checked, so stepping past the current month is accepted and passed to
        ' InitGenel_01 as is.
        dtGenel_Genel = dtGenel_Genel.AddMonths(1)
        ' Repeated Next presses are limited only by DateTime itself. AddMonths(1) throws
        ' ArgumentOutOfRangeException once the result would pass December of year 9999, and the
        ' exception is not caught here.
        InitGenel_01(mct_Genel_FirmaGenel, lbl_Genel_GenelInfoHead, lbl_Genel_GenelInfo, lbl_Genel_FirmaGenel)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Genel_DepartmanPrevious_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Genel_DepartmanPrevious.Click
        ' The field changes before the Init call, so the redraw always sees the new month.
        dtGenel_Departman = dtGenel_Departman.AddMonths(-1)
        ' The month is not passed as an argument, so InitGenel_02 can only see it through
        ' dtGenel_Departman. The assignment above therefore has to stay ahead of this call.
        InitGenel_02(mct_Genel_Departman, lbl_Genel_DepartmanInfoHead, lbl_Genel_DepartmanInfo, lbl_Genel_Departman)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Genel_DepartmanNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Genel_DepartmanNext.Click
        ' From any December day, the step rolls the year forward, so the field lands in January of
        ' the next year rather than failing.
        dtGenel_Departman = dtGenel_Departman.AddMonths(1)
        InitGenel_02(mct_Genel_Departman, lbl_Genel_DepartmanInfoHead, lbl_Genel_DepartmanInfo, lbl_Genel_Departman)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Genel_KullaniciPrevious_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Genel_KullaniciPrevious.Click
        ' Only the year and month move. AddMonths keeps the time of day, which is midnight when
        ' the field was last set from Today.
        dtGenel_Kullanici = dtGenel_Kullanici.AddMonths(-1)
        InitGenel_03(mct_Genel_Kullanici, lbl_Genel_KullaniciInfoHead, lbl_Genel_KullaniciInfo, lbl_Genel_Kullanici)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Genel_KullaniciNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Genel_KullaniciNext.Click
        ' Each step starts from the already clamped day. So 31 January, then Next, then Next gives
        ' 28 or 29 March, not 31 March.
        dtGenel_Kullanici = dtGenel_Kullanici.AddMonths(1)
        InitGenel_03(mct_Genel_Kullanici, lbl_Genel_KullaniciInfoHead, lbl_Genel_KullaniciInfo, lbl_Genel_Kullanici)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Departmanlar_DepartmanPrevious_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Departmanlar_DepartmanPrevious.Click
        ' dtDepartmanlar_Departman is a different field from dtGenel_Departman, so this department
        ' chart and the one on the Genel panel step through months independently.
        dtDepartmanlar_Departman = dtDepartmanlar_Departman.AddMonths(-1)
        InitDepartmanlar_01(mct_Departmanlar_Departman, lbl_Departmanlar_DepartmanInfoHead, lbl_Departmanlar_DepartmanInfo, lbl_Departmanlar_Departman)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Departmanlar_DepartmanNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Departmanlar_DepartmanNext.Click
        ' The same field and the same four controls as the Previous handler above, with the
        ' opposite step.
        dtDepartmanlar_Departman = dtDepartmanlar_Departman.AddMonths(1)
        InitDepartmanlar_01(mct_Departmanlar_Departman, lbl_Departmanlar_DepartmanInfoHead, lbl_Departmanlar_DepartmanInfo, lbl_Departmanlar_Departman)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Kullanicilar_KullaniciPrevious_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Kullanicilar_KullaniciPrevious.Click
        ' dtKullanicilar_Kullanici is kept apart from dtGenel_Kullanici. Moving this chart leaves
        ' the Genel user chart on its own month.
        dtKullanicilar_Kullanici = dtKullanicilar_Kullanici.AddMonths(-1)
        InitKullanicilar_01(mct_Kullanicilar_Kullanici, lbl_Kullanicilar_KullaniciInfoHead, lbl_Kullanicilar_KullaniciInfo, lbl_Kullanicilar_Kullanici)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Kullanicilar_KullaniciNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Kullanicilar_KullaniciNext.Click
        ' Same field and controls as the Previous handler above. Only the sign of the step
        ' differs.
        dtKullanicilar_Kullanici = dtKullanicilar_Kullanici.AddMonths(1)
        InitKullanicilar_01(mct_Kullanicilar_Kullanici, lbl_Kullanicilar_KullaniciInfoHead, lbl_Kullanicilar_KullaniciInfo, lbl_Kullanicilar_Kullanici)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Hatlar_HatPrevious_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Hatlar_HatPrevious.Click
        ' Each Previous and Next pair must change the same field and pass the same four controls
        ' to the same Init routine. Otherwise the two buttons would drive different charts.
        dtHatlar_Hat = dtHatlar_Hat.AddMonths(-1)
        InitHatlar_01(mct_Hatlar_Hat, lbl_Hatlar_HatInfoHead, lbl_Hatlar_HatInfo, lbl_Hatlar_Hat)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    ' The Current buttons bring their chart back to the month of today.
    Private Sub btn_Genel_GenelCurrent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Genel_GenelCurrent.Click
        ' Today is the local date at midnight, so the field takes today's day as well. Later
        ' Previous or Next presses step from that day, not from the first of the month.
        dtGenel_Genel = Today
        ' Only the date field is reset. gfxGenel_Genel is left as it is, so the redraw keeps the
        ' chart type last chosen.
        InitGenel_01(mct_Genel_FirmaGenel, lbl_Genel_GenelInfoHead, lbl_Genel_GenelInfo, lbl_Genel_FirmaGenel)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Genel_DepartmanCurrent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Genel_DepartmanCurrent.Click
        ' No comparison with the current value is made. Pressing Current while the panel already
        ' shows this month still reruns InitGenel_02.
        dtGenel_Departman = Today
        InitGenel_02(mct_Genel_Departman, lbl_Genel_DepartmanInfoHead, lbl_Genel_DepartmanInfo, lbl_Genel_Departman)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Genel_KullaniciCurrent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Genel_KullaniciCurrent.Click
        ' Today is read again on each press. A press just after midnight on a month's last day
        ' therefore moves the chart into the new month.
        dtGenel_Kullanici = Today
        InitGenel_03(mct_Genel_Kullanici, lbl_Genel_KullaniciInfoHead, lbl_Genel_KullaniciInfo, lbl_Genel_Kullanici)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Departmanlar_DepartmanCurrent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Departmanlar_DepartmanCurrent.Click
        ' Resets only the Departmanlar chart's field. The department chart on the Genel panel
        ' keeps its own month.
        dtDepartmanlar_Departman = Today
        InitDepartmanlar_01(mct_Departmanlar_Departman, lbl_Departmanlar_DepartmanInfoHead, lbl_Departmanlar_DepartmanInfo, lbl_Departmanlar_Departman)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Kullanicilar_KullaniciCurrent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Kullanicilar_KullaniciCurrent.Click
        ' Resets only dtKullanicilar_Kullanici. The user chart on the Genel panel is not affected.
        dtKullanicilar_Kullanici = Today
        InitKullanicilar_01(mct_Kullanicilar_Kullanici, lbl_Kullanicilar_KullaniciInfoHead, lbl_Kullanicilar_KullaniciInfo, lbl_Kullanicilar_Kullanici)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Hatlar_HatCurrent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Hatlar_HatCurrent.Click
        ' The same reset used for the other panels, applied to the field shared with the Hatlar
        ' Previous and Next handlers.
        dtHatlar_Hat = Today
        ' Unlike the chart-type radio handlers, none of these button handlers checks
        ' blnApplicationStarted before redrawing.
        InitHatlar_01(mct_Hatlar_Hat, lbl_Hatlar_HatInfoHead, lbl_Hatlar_HatInfo, lbl_Hatlar_Hat)
    End Sub

End Class
