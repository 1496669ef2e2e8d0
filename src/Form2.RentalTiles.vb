Imports System.Data.SqlClient

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    '租赁AR
#Region "客户"

    ''' <summary>
    ''' Each tile on this dashboard is a picture and a caption label. Both click handlers open the
    ''' same window, so a change to one handler needs the same change in the other.
    ''' </summary>
    Private Sub PictureBox131_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox131.Click
        ' MdiParent is assigned before Show so the window opens inside frmMain rather than as a
        ' separate top-level window. frmMain must have IsMdiContainer set, or this assignment
        ' throws an ArgumentException.
        frmCus.MdiParent = frmMain
        ' Show is modeless: it returns as soon as frmCus is displayed, so this handler ends while
        ' the window stays open. Clicking again while it is open shows the same frmCus object
        ' rather than a second window.
        frmCus.Show()
    End Sub

    ''' <summary>
    ''' This is the caption half of the 客户 tile. It runs the same two steps as PictureBox131_Click
    ''' in the same order, attaching frmCus to frmMain before showing it.
    ''' </summary>
    Private Sub Label79_Click(sender As System.Object, e As System.EventArgs) Handles Label79.Click
        frmCus.MdiParent = frmMain
        frmCus.Show()
    End Sub

    ''' <summary>
    ''' No MouseLeave handler is needed, because a control's Cursor only applies while the pointer
    ''' is over that control. After the first entry, each later assignment sets the same value
    ''' again.
    ''' </summary>
    Private Sub Label79_MouseEnter(sender As Object, e As System.EventArgs) Handles Label79.MouseEnter
        ' Label79 is named directly instead of through sender. If another control were added to
        ' this Handles clause, only Label79's cursor would still change.
        Label79.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox131_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox131.MouseEnter
        ' Cursors.Hand is a shared stock cursor, so assigning it on every entry creates no new
        ' cursor object and nothing needs disposing.
        PictureBox131.Cursor = Cursors.Hand
    End Sub


    ''' <summary>
    ''' PictureBox152, Label98, Label97 and PictureBox151 take the hand cursor in the same way as
    ''' the 客户 tile. Each of these four handlers touches only the control it names.
    ''' </summary>
    Private Sub PictureBox152_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox152.MouseEnter
        PictureBox152.Cursor = Cursors.Hand
    End Sub


    Private Sub Label98_MouseEnter(sender As Object, e As System.EventArgs) Handles Label98.MouseEnter
        Label98.Cursor = Cursors.Hand
    End Sub

    Private Sub Label97_MouseEnter(sender As Object, e As System.EventArgs) Handles Label97.MouseEnter
        Label97.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox151_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox151.MouseEnter
        PictureBox151.Cursor = Cursors.Hand
    End Sub
#End Region

#Region "租赁合同"
    Private Sub PictureBox117_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox117.Click
        ' Any exception raised while the window is attached to frmMain or shown is reported in a
        ' message box. It does not propagate out of the click handler.
        Try

            ' This assignment sits inside the Try, so a failure here jumps straight to a Catch.
            ' Show below is then skipped and frmHire1 is not displayed.
            frmHire1.MdiParent = frmMain
            frmHire1.Show()
        Catch ex As DBConcurrencyException
            ' MsgBox is modal. It shows the exception message with an exclamation icon and the
            ' caption 提示, and the handler waits until the user closes it.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the picture's handler, this one has no Try block, so an exception here propagates out
    ''' of the click handler.
    ''' </summary>
    Private Sub Label74_Click(sender As System.Object, e As System.EventArgs) Handles Label74.Click
        ' Label74 opens the same frmHire1 as PictureBox117, so whichever one is clicked, the
        ' window is attached to frmMain in the same way.
        frmHire1.MdiParent = frmMain
        frmHire1.Show()

    End Sub

    Private Sub PictureBox117_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox117.MouseEnter
        PictureBox117.Cursor = Cursors.Hand
    End Sub

    Private Sub Label74_MouseEnter(sender As Object, e As System.EventArgs) Handles Label74.MouseEnter
        Label74.Cursor = Cursors.Hand
    End Sub
#End Region


#Region "回访"
    ''' <summary>
    ''' PictureBox119 and Label75 both open frmHYHD as an MDI child, so the window is drawn inside
    ''' frmMain's client area and cannot be dragged outside it.
    ''' </summary>
    Private Sub PictureBox119_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox119.Click
        frmHYHD.MdiParent = frmMain
        frmHYHD.Show()
    End Sub

    Private Sub Label75_Click(sender As System.Object, e As System.EventArgs) Handles Label75.Click
        frmHYHD.MdiParent = frmMain
        frmHYHD.Show()
    End Sub

    Private Sub Label75_MouseEnter(sender As Object, e As System.EventArgs) Handles Label75.MouseEnter
        Label75.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox119_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox119.MouseEnter
        PictureBox119.Cursor = Cursors.Hand
    End Sub
#End Region

#Region "维修"
    ''' <summary>
    ''' PictureBox129 and Label82 both open frmWXBY. Once shown, it is listed in frmMain's
    ''' MdiChildren until it is closed.
    ''' </summary>
    Private Sub PictureBox129_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox129.Click
        frmWXBY.MdiParent = frmMain
        frmWXBY.Show()
    End Sub

    Private Sub Label82_Click(sender As System.Object, e As System.EventArgs) Handles Label82.Click
        frmWXBY.MdiParent = frmMain
        frmWXBY.Show()
    End Sub

    Private Sub Label82_MouseEnter(sender As Object, e As System.EventArgs) Handles Label82.MouseEnter
        Label82.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox129_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox129.MouseEnter
        PictureBox129.Cursor = Cursors.Hand
    End Sub
#End Region


#Region "投诉"
    ''' <summary>
    ''' frmTS opens from PictureBox124 or Label77 as a child of frmMain. Minimizing frmMain
    ''' therefore hides it, and closing frmMain closes it too.
    ''' </summary>
    Private Sub PictureBox124_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox124.Click
        frmTS.MdiParent = frmMain
        frmTS.Show()
    End Sub

    Private Sub Label77_Click(sender As System.Object, e As System.EventArgs) Handles Label77.Click
        frmTS.MdiParent = frmMain
        frmTS.Show()
    End Sub

    Private Sub PictureBox124_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox124.MouseEnter
        PictureBox124.Cursor = Cursors.Hand
    End Sub

    Private Sub Label77_MouseEnter(sender As Object, e As System.EventArgs) Handles Label77.MouseEnter
        Label77.Cursor = Cursors.Hand
    End Sub

#End Region

#Region "索赔"
    ''' <summary>
    ''' Label76 and PictureBox121 change only their own cursor on hover, in the same way as the
    ''' tiles above.
    ''' </summary>
    Private Sub Label76_MouseEnter(sender As Object, e As System.EventArgs) Handles Label76.MouseEnter
        Label76.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox121_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox121.MouseEnter
        PictureBox121.Cursor = Cursors.Hand
    End Sub

#End Region

#Region "结算"
    ''' <summary>
    ''' PictureBox137 and Label83 both open frmJSD inside frmMain. The two handlers are identical,
    ''' so either click path behaves the same.
    ''' </summary>
    Private Sub PictureBox137_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox137.Click
        frmJSD.MdiParent = frmMain
        frmJSD.Show()
    End Sub

    Private Sub Label83_Click(sender As System.Object, e As System.EventArgs) Handles Label83.Click
        frmJSD.MdiParent = frmMain
        frmJSD.Show()
    End Sub

    Private Sub Label83_MouseEnter(sender As Object, e As System.EventArgs) Handles Label83.MouseEnter
        Label83.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox137_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox137.MouseEnter
        PictureBox137.Cursor = Cursors.Hand
    End Sub

#End Region

#Region "发票"

    ''' <summary>
    ''' Each of the six hover handlers in this region (PictureBox75, Label42, Label48,
    ''' PictureBox104, PictureBox88 and Label44) sets the hand cursor on its own control only.
    ''' </summary>
    Private Sub PictureBox75_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox75.MouseEnter
        PictureBox75.Cursor = Cursors.Hand
    End Sub

    Private Sub Label42_MouseEnter(sender As Object, e As System.EventArgs) Handles Label42.MouseEnter
        Label42.Cursor = Cursors.Hand
    End Sub

    Private Sub Label48_MouseEnter(sender As Object, e As System.EventArgs) Handles Label48.MouseEnter
        Label48.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox104_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox104.MouseEnter
        PictureBox104.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox88_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox88.MouseEnter
        PictureBox88.Cursor = Cursors.Hand
    End Sub

    Private Sub Label44_MouseEnter(sender As Object, e As System.EventArgs) Handles Label44.MouseEnter
        Label44.Cursor = Cursors.Hand
    End Sub
#End Region

#Region "采购"
    ''' <summary>
    ''' This region holds two tiles: PictureBox1 with Label1 opens frmCGSQ, and PictureBox3 with
    ''' Label2 opens frmCGXJ, both as children of frmMain.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        frmCGSQ.MdiParent = frmMain
        frmCGSQ.Show()
    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox1.MouseEnter
        PictureBox1.Cursor = Cursors.Hand
    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        frmCGSQ.MdiParent = frmMain
        frmCGSQ.Show()
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As System.EventArgs) Handles Label1.MouseEnter
        Label1.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Pairs are not matched by number: Label2, not Label3, is the caption that opens frmCGXJ
    ''' alongside PictureBox3. Find a tile's partner by the form it opens.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        frmCGXJ.MdiParent = frmMain
        frmCGXJ.Show()
    End Sub


    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        frmCGXJ.MdiParent = frmMain
        frmCGXJ.Show()
    End Sub

    Private Sub Label2_MouseEnter(sender As Object, e As System.EventArgs) Handles Label2.MouseEnter
        Label2.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox3_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.Cursor = Cursors.Hand
    End Sub
#End Region

#Region "经销"
    Private Sub PictureBox153_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox153.Click
        ' No MdiParent is set here, so this window opens as its own top-level window outside
        ' frmMain.
        frmJLDW.Show()
    End Sub
    ''' <summary>
    ''' Like PictureBox153, Label99 shows frmJLDW without an MdiParent. The window can therefore be
    ''' moved anywhere on screen and, by default, gets its own taskbar button.
    ''' </summary>
    Private Sub Label99_Click(sender As System.Object, e As System.EventArgs) Handles Label99.Click
        frmJLDW.Show()
    End Sub
    Private Sub PictureBox153_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox153.MouseEnter
        PictureBox153.Cursor = Cursors.Hand
    End Sub
    Private Sub Label99_MouseEnter(sender As Object, e As System.EventArgs) Handles Label99.MouseEnter
        Label99.Cursor = Cursors.Hand
    End Sub
#End Region

#Region "联系"
    ''' <summary>
    ''' PictureBox140 and Label85 both open frmHYLianX inside frmMain.
    ''' </summary>
    Private Sub PictureBox140_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox140.Click
        frmHYLianX.MdiParent = frmMain
        frmHYLianX.Show()
    End Sub

    Private Sub Label85_Click(sender As System.Object, e As System.EventArgs) Handles Label85.Click
        frmHYLianX.MdiParent = frmMain
        frmHYLianX.Show()
    End Sub

    Private Sub Label85_MouseEnter(sender As Object, e As System.EventArgs) Handles Label85.MouseEnter
        Label85.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox140_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox140.MouseEnter
        PictureBox140.Cursor = Cursors.Hand
    End Sub

#End Region


#Region "财务"
    ''' <summary>
    ''' This region has four picture click handlers. PictureBox57 with Label29 opens frmCZJL,
    ''' PictureBox59 with Label30 opens frmZHZFJL and PictureBox154 with Label100 opens frmXFJL, all
    ''' inside frmMain, while PictureBox122 opens frmDXSZ on its own.
    ''' </summary>
    Private Sub PictureBox57_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox57.Click

        frmCZJL.MdiParent = frmMain
        frmCZJL.Show()

    End Sub

    Private Sub Label29_Click(sender As System.Object, e As System.EventArgs) Handles Label29.Click

        frmCZJL.MdiParent = frmMain
        frmCZJL.Show()

    End Sub

    Private Sub PictureBox57_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox57.MouseEnter
        PictureBox57.Cursor = Cursors.Hand
    End Sub

    Private Sub Label29_MouseEnter(sender As Object, e As System.EventArgs) Handles Label29.MouseEnter
        Label29.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox59_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox59.Click
        frmZHZFJL.MdiParent = frmMain
        frmZHZFJL.Show()
    End Sub

    Private Sub Label30_Click(sender As System.Object, e As System.EventArgs) Handles Label30.Click
        frmZHZFJL.MdiParent = frmMain
        frmZHZFJL.Show()
    End Sub

    Private Sub Label30_MouseEnter(sender As Object, e As System.EventArgs) Handles Label30.MouseEnter
        Label30.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox59_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox59.MouseEnter
        PictureBox59.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox154_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox154.Click
        frmXFJL.MdiParent = frmMain
        frmXFJL.Show()
    End Sub

    Private Sub Label100_Click(sender As System.Object, e As System.EventArgs) Handles Label100.Click
        frmXFJL.MdiParent = frmMain
        frmXFJL.Show()
    End Sub

    Private Sub PictureBox154_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox154.MouseEnter
        PictureBox154.Cursor = Cursors.Hand
    End Sub

    Private Sub Label100_MouseEnter(sender As Object, e As System.EventArgs) Handles Label100.MouseEnter
        Label100.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox122_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox122.Click
        ' frmDXSZ opens without an MdiParent, as a window outside frmMain. Its caption, Label86,
        ' and this picture's hover handler are in the 智慧表 region and open the same window.
        frmDXSZ.Show()
    End Sub
#End Region

#Region "托运"
    ''' <summary>
    ''' PictureBox155 and Label101 both open frmTKD as a child of frmMain.
    ''' </summary>
    Private Sub PictureBox155_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox155.Click
        frmTKD.MdiParent = frmMain
        frmTKD.Show()
    End Sub
    Private Sub Label101_Click(sender As System.Object, e As System.EventArgs) Handles Label101.Click
        frmTKD.MdiParent = frmMain
        frmTKD.Show()
    End Sub

    Private Sub Label101_MouseEnter(sender As Object, e As System.EventArgs) Handles Label101.MouseEnter
        Label101.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox155_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox155.MouseEnter
        PictureBox155.Cursor = Cursors.Hand
    End Sub

#End Region

#Region "utongｵﾄ测试"
    ''' <summary>
    ''' PictureBox136 with Label87 opens frmCZ, and PictureBox150 with Label96 further down opens
    ''' frmHYJS, both inside frmMain.
    ''' </summary>
    Private Sub PictureBox136_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox136.Click
        frmCZ.MdiParent = frmMain
        frmCZ.Show()
    End Sub

    Private Sub Label87_Click(sender As System.Object, e As System.EventArgs) Handles Label87.Click
        frmCZ.MdiParent = frmMain
        frmCZ.Show()
    End Sub

    Private Sub Label87_MouseEnter(sender As Object, e As System.EventArgs) Handles Label87.MouseEnter
        Label87.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox136_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox136.MouseEnter
        PictureBox136.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Label95, PictureBox149, PictureBox148 and Label94 get the hand cursor on hover in the same
    ''' way as the tiles above.
    ''' </summary>
    Private Sub Label95_MouseEnter(sender As Object, e As System.EventArgs) Handles Label95.MouseEnter
        Label95.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox149_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox149.MouseEnter
        PictureBox149.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox148_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox148.MouseEnter
        PictureBox148.Cursor = Cursors.Hand
    End Sub

    Private Sub Label94_MouseEnter(sender As Object, e As System.EventArgs) Handles Label94.MouseEnter
        Label94.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox150_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox150.Click
        frmHYJS.MdiParent = frmMain
        frmHYJS.Show()
    End Sub

    Private Sub Label96_Click(sender As System.Object, e As System.EventArgs) Handles Label96.Click
        frmHYJS.MdiParent = frmMain
        frmHYJS.Show()
    End Sub

    Private Sub Label96_MouseEnter(sender As Object, e As System.EventArgs) Handles Label96.MouseEnter
        Label96.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox150_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox150.MouseEnter
        PictureBox150.Cursor = Cursors.Hand
    End Sub

#End Region

#Region "智慧表"
    ''' <summary>
    ''' In this region each picture is paired with a caption whose number does not follow it; for
    ''' example, PictureBox99 goes with Label64, and both open frmFYHZB inside frmMain.
    ''' </summary>
    Private Sub PictureBox99_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox99.Click
        frmFYHZB.MdiParent = frmMain
        frmFYHZB.Show()
    End Sub

    Private Sub Label64_Click(sender As System.Object, e As System.EventArgs) Handles Label64.Click
        frmFYHZB.MdiParent = frmMain
        frmFYHZB.Show()
    End Sub

    Private Sub PictureBox99_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox99.MouseEnter
        PictureBox99.Cursor = Cursors.Hand
    End Sub

    Private Sub Label64_MouseEnter(sender As Object, e As System.EventArgs) Handles Label64.MouseEnter
        Label64.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' PictureBox103 and Label62 open frmHWHZ. Label62 is numbered below Label64 from the previous
    ''' pair, so the numbers give no clue to tile order.
    ''' </summary>
    Private Sub PictureBox103_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox103.Click
        frmHWHZ.MdiParent = frmMain
        frmHWHZ.Show()
    End Sub

    Private Sub Label62_Click(sender As System.Object, e As System.EventArgs) Handles Label62.Click
        frmHWHZ.MdiParent = frmMain
        frmHWHZ.Show()
    End Sub

    Private Sub Label62_MouseEnter(sender As Object, e As System.EventArgs) Handles Label62.MouseEnter
        Label62.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox103_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox103.MouseEnter
        PictureBox103.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' frmCGHZB, opened by PictureBox79 and Label54, is a different form from frmCGSQ and frmCGXJ
    ''' in the 采购 region and has its own window.
    ''' </summary>
    Private Sub PictureBox79_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox79.Click
        frmCGHZB.MdiParent = frmMain
        frmCGHZB.Show()
    End Sub

    Private Sub Label54_Click(sender As System.Object, e As System.EventArgs) Handles Label54.Click
        frmCGHZB.MdiParent = frmMain
        frmCGHZB.Show()
    End Sub

    Private Sub Label54_MouseEnter(sender As Object, e As System.EventArgs) Handles Label54.MouseEnter
        Label54.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox79_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox79.MouseEnter
        PictureBox79.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' PictureBox112 and Label71 both open frmFKHZB inside frmMain.
    ''' </summary>
    Private Sub PictureBox112_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox112.Click
        frmFKHZB.MdiParent = frmMain
        frmFKHZB.Show()
    End Sub

    Private Sub Label71_Click(sender As System.Object, e As System.EventArgs) Handles Label71.Click
        frmFKHZB.MdiParent = frmMain
        frmFKHZB.Show()
    End Sub

    Private Sub Label71_MouseEnter(sender As Object, e As System.EventArgs) Handles Label71.MouseEnter
        Label71.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox112_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox112.MouseEnter
        PictureBox112.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' PictureBox89 and Label59 both open frmRKHZB inside frmMain.
    ''' </summary>
    Private Sub PictureBox89_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox89.Click
        frmRKHZB.MdiParent = frmMain
        frmRKHZB.Show()
    End Sub

    Private Sub Label59_Click(sender As System.Object, e As System.EventArgs) Handles Label59.Click
        frmRKHZB.MdiParent = frmMain
        frmRKHZB.Show()
    End Sub

    Private Sub PictureBox89_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox89.MouseEnter
        PictureBox89.Cursor = Cursors.Hand
    End Sub

    Private Sub Label59_MouseEnter(sender As Object, e As System.EventArgs) Handles Label59.MouseEnter
        Label59.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' PictureBox105 and Label67 both open frmCKHZB inside frmMain.
    ''' </summary>
    Private Sub PictureBox105_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox105.Click
        frmCKHZB.MdiParent = frmMain
        frmCKHZB.Show()
    End Sub

    Private Sub Label67_Click(sender As System.Object, e As System.EventArgs) Handles Label67.Click
        frmCKHZB.MdiParent = frmMain
        frmCKHZB.Show()
    End Sub

    Private Sub Label67_MouseEnter(sender As Object, e As System.EventArgs) Handles Label67.MouseEnter
        Label67.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox105_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox105.MouseEnter
        PictureBox105.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' PictureBox111 and Label68 both open frmSKJLHZB inside frmMain. The blank first line in
    ''' Label68_Click has no effect.
    ''' </summary>
    Private Sub PictureBox111_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox111.Click
        frmSKJLHZB.MdiParent = frmMain
        frmSKJLHZB.Show()
    End Sub

    Private Sub Label68_Click(sender As System.Object, e As System.EventArgs) Handles Label68.Click

        frmSKJLHZB.MdiParent = frmMain
        frmSKJLHZB.Show()
    End Sub

    Private Sub PictureBox111_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox111.MouseEnter
        PictureBox111.Cursor = Cursors.Hand
    End Sub

    Private Sub Label68_MouseEnter(sender As Object, e As System.EventArgs) Handles Label68.MouseEnter
        Label68.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This is the caption for PictureBox122, whose click handler is in the 财务 region. Both open
    ''' frmDXSZ outside the main window.
    ''' </summary>
    Private Sub Label86_Click(sender As System.Object, e As System.EventArgs) Handles Label86.Click
        frmDXSZ.Show()
    End Sub

    Private Sub Label86_MouseEnter(sender As Object, e As System.EventArgs) Handles Label86.MouseEnter
        Label86.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This is the hover handler for PictureBox122; its click handler is in the 财务 region.
    ''' </summary>
    Private Sub PictureBox122_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox122.MouseEnter
        PictureBox122.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' PictureBox114 and Label73 open frmDRSHB. As with the other MDI tiles, a second click while
    ''' it is open brings up no extra window.
    ''' </summary>
    Private Sub PictureBox114_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox114.Click
        frmDRSHB.MdiParent = frmMain
        frmDRSHB.Show()
    End Sub

    Private Sub Label73_Click(sender As System.Object, e As System.EventArgs) Handles Label73.Click
        frmDRSHB.MdiParent = frmMain
        frmDRSHB.Show()
    End Sub

    Private Sub PictureBox114_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox114.MouseEnter
        PictureBox114.Cursor = Cursors.Hand
    End Sub

    Private Sub Label73_MouseEnter(sender As Object, e As System.EventArgs) Handles Label73.MouseEnter
        Label73.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' PictureBox91 and Label60 both open frmDYHZB inside frmMain.
    ''' </summary>
    Private Sub PictureBox91_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox91.Click
        frmDYHZB.MdiParent = frmMain
        frmDYHZB.Show()
    End Sub

    Private Sub Label60_Click(sender As System.Object, e As System.EventArgs) Handles Label60.Click
        frmDYHZB.MdiParent = frmMain
        frmDYHZB.Show()
    End Sub

    Private Sub Label60_MouseEnter(sender As Object, e As System.EventArgs) Handles Label60.MouseEnter
        Label60.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox91_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox91.MouseEnter
        PictureBox91.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' PictureBox93 and Label61 both open frmDNHZB inside frmMain.
    ''' </summary>
    Private Sub PictureBox93_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox93.Click
        frmDNHZB.MdiParent = frmMain
        frmDNHZB.Show()
    End Sub

    Private Sub Label61_Click(sender As System.Object, e As System.EventArgs) Handles Label61.Click
        frmDNHZB.MdiParent = frmMain
        frmDNHZB.Show()
    End Sub

    Private Sub PictureBox93_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox93.MouseEnter
        PictureBox93.Cursor = Cursors.Hand
    End Sub

    Private Sub Label61_MouseEnter(sender As Object, e As System.EventArgs) Handles Label61.MouseEnter
        Label61.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox102_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox102.Click
        ' The hand cursor is set on click rather than on hover, so it only appears after the first
        ' click. frmPower opens without an MdiParent, so it appears outside frmMain.
        PictureBox102.Cursor = Cursors.Hand
        ' frmPower is shown modeless, so Form2 and frmMain stay usable while it is open.
        frmPower.Show()
    End Sub

    Private Sub Label50_Click(sender As System.Object, e As System.EventArgs) Handles Label50.Click
        ' As with PictureBox102, the cursor changes only once the caption has been clicked. The
        ' window opens outside the main window.
        Label50.Cursor = Cursors.Hand
        frmPower.Show()
    End Sub
    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs)
        ' Setting Parent to Nothing removes TabPage9 from its TabControl, which hides that tab. To
        ' show it again, add it back to the TabControl's TabPages.
        TabPage9.Parent = Nothing
    End Sub

    ''' <summary>
    ''' PictureBox68 opens frmLSD inside frmMain. Its hover cursor comes from
    ''' PictureBox68_MouseEnter a few handlers below.
    ''' </summary>
    Private Sub PictureBox68_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox68.Click
        frmLSD.MdiParent = frmMain
        frmLSD.Show()
    End Sub

    Private Sub PictureBox66_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox66.Click

    End Sub

    Private Sub PictureBox68_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox68.MouseEnter
        PictureBox68.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox87_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox87.Click

    End Sub

    Private Sub PictureBox97_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox97.Click

    End Sub


    Private Sub PictureBox113_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox113.Click

    End Sub

    Private Sub PictureBox95_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox95.Click

    End Sub

    Private Sub TabPage8_Click(sender As System.Object, e As System.EventArgs) Handles TabPage8.Click

    End Sub

    Private Sub PictureBox44_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox44.Click

    End Sub

    Private Sub PictureBox133_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox133.Click

    End Sub


    Private Sub PictureBox158_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox158.Click
        ' This opens frmHire, not frmHire1, which the 租赁合同 region opens. They are separate forms,
        ' so a change meant for one does not reach the other.
        frmHire.MdiParent = frmMain
        frmHire.Show()
    End Sub

    Private Sub PictureBox158_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox158.MouseEnter
        PictureBox158.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Label102 repeats PictureBox158's steps, so both open frmHire, not frmHire1, inside frmMain.
    ''' </summary>
    Private Sub Label102_Click(sender As System.Object, e As System.EventArgs) Handles Label102.Click
        frmHire.MdiParent = frmMain
        frmHire.Show()
    End Sub

    Private Sub Label102_MouseEnter(sender As Object, e As System.EventArgs) Handles Label102.MouseEnter
        Label102.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox165_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox165.Click
        ' Picture and caption (Label105) both open frmHireEnd inside frmMain. Keep the two
        ' handlers in step.
        frmHireEnd.MdiParent = frmMain
        frmHireEnd.Show()
    End Sub


    Private Sub PictureBox165_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox165.MouseEnter
        PictureBox165.Cursor = Cursors.Hand
    End Sub

    Private Sub Label105_Click(sender As System.Object, e As System.EventArgs) Handles Label105.Click
        frmHireEnd.MdiParent = frmMain
        frmHireEnd.Show()
    End Sub

    Private Sub Label105_MouseEnter(sender As Object, e As System.EventArgs) Handles Label105.MouseEnter
        Label105.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox172_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox172.Click
        ' This picture has no caption handler here, so only the picture itself opens frmCLBT.
        frmCLBT.MdiParent = frmMain
        frmCLBT.Show()
    End Sub

    ''' <summary>
    ''' The cursor is set on hover here, unlike PictureBox102 and Label50, which set it on click.
    ''' </summary>
    Private Sub PictureBox172_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox172.MouseEnter
        PictureBox172.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' PictureBox168 opens frmDSPC as a child of frmMain. Its hover handler follows directly below.
    ''' </summary>
    Private Sub PictureBox168_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox168.Click
        frmDSPC.MdiParent = frmMain
        frmDSPC.Show()
    End Sub

    Private Sub PictureBox168_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox168.MouseEnter
        PictureBox168.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Right 286 greys this out with Label103; it is the right frmHireEnd1 opens with (286 to 288).
    ''' </summary>
    Private Sub PictureBox160_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox160.Click
        ' frmHireEnd1 is a different form from the frmHireEnd that PictureBox165 and Label105
        ' open, so each opens as its own child window inside frmMain.
        frmHireEnd1.MdiParent = frmMain
        frmHireEnd1.Show()
    End Sub

    Private Sub PictureBox160_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox160.MouseEnter
        PictureBox160.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Right 247 (归还清点) greys this out with Label120; frmGHQD opens with rights 247 to 249.
    ''' </summary>
    Private Sub PictureBox193_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox193.Click
        ' PictureBox193 opens frmGHQD as an MDI child, clipped to frmMain's client area like the
        ' other child windows.
        frmGHQD.MdiParent = frmMain
        frmGHQD.Show()
    End Sub

    Private Sub PictureBox193_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox193.MouseEnter
        PictureBox193.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' No right of its own: frmGH checks 236 and 237 of 丢失赔偿 when it loads.
    ''' </summary>
    Private Sub PictureBox176_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox176.Click
        ' PictureBox176 shows frmGH inside frmMain, using the same two steps as the tiles above.
        frmGH.MdiParent = frmMain
        frmGH.Show()
    End Sub

    Private Sub PictureBox176_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox176.MouseEnter
        PictureBox176.Cursor = Cursors.Hand
    End Sub
#End Region
End Class
