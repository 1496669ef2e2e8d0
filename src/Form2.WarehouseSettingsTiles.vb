' Wires the clickable tiles of Form2 to their actions. A tile is a PictureBox paired with a Label,
' and where a tile has a click action, clicking either control runs the same steps on the same
' target form; most targets are first made MDI children of frmMain. A second set of picture boxes
' works as a tab bar: a click selects a page of TabControl1, and the picture's image swaps between
' two resources as the pointer enters and leaves. Handlers are bound through Handles clauses, so
' the controls they name must be declared WithEvents in the designer part of this partial class.
' The class keeps no fields of its own, and each handler touches only the controls and forms it
' names.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "基础信息"
    ''' <summary>
    ''' Setting MdiParent before Show makes frmDQKC appear inside frmMain's client area from its
    ''' first display. Windows Forms throws ArgumentException when the assigned parent is not an MDI
    ''' container, so this tile depends on frmMain having IsMdiContainer set to True.
    ''' </summary>
    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        frmDQKC.MdiParent = frmMain
        frmDQKC.Show()
    End Sub

    ''' <summary>
    ''' Label15 is the caption of the PictureBox29 tile and repeats the same two steps. Any change
    ''' to how frmDQKC is opened has to be made in both handlers, or the picture and its caption
    ''' will open the form differently.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        frmDQKC.MdiParent = frmMain
        frmDQKC.Show()
    End Sub

    ''' <summary>
    ''' Cursor is a stored property of the control, so after the first hover it stays Hand. Windows
    ''' Forms only shows a control's cursor while the pointer is over that control, so no MouseLeave
    ''' handler is needed to bring the arrow back.
    ''' </summary>
    Private Sub Label15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.MouseEnter
        Label15.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This follows the same rule as Label15: the cursor is set on the first entry and stays in
    ''' effect for every later hover over this picture.
    ''' </summary>
    Private Sub PictureBox29_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.MouseEnter
        PictureBox29.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Every click shows the object that frmPDD refers to, so clicking again while it is open shows
    ''' that same window and does not create a copy.
    ''' </summary>
    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        frmPDD.MdiParent = frmMain
        frmPDD.Show()
    End Sub

    ''' <summary>
    ''' This is the caption counterpart of PictureBox33. Keep both handlers in step when the target
    ''' or its parent changes.
    ''' </summary>
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        frmPDD.MdiParent = frmMain
        frmPDD.Show()
    End Sub

    ''' <summary>
    ''' The cursor is assigned on entry and not reset, which matches the other tiles in this region.
    ''' </summary>
    Private Sub PictureBox33_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.MouseEnter
        PictureBox33.Cursor = Cursors.Hand
    End Sub

    Private Sub Label17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.MouseEnter
        Label17.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The tile made of PictureBox31 and Label16 targets frmZKD and hosts it in frmMain the same
    ''' way as the tiles above.
    ''' </summary>
    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click
        frmZKD.MdiParent = frmMain
        frmZKD.Show()
    End Sub

    ''' <summary>
    ''' This repeats PictureBox31_Click exactly, so both controls of the tile open frmZKD as an MDI
    ''' child.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        frmZKD.MdiParent = frmMain
        frmZKD.Show()
    End Sub

    Private Sub PictureBox31_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.MouseEnter
        PictureBox31.Cursor = Cursors.Hand
    End Sub

    Private Sub Label16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        Label16.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox27 tile opens frmCKD. Its handler order is the same as the others: the parent
    ''' is set first, then the form is shown.
    ''' </summary>
    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        frmCKD.MdiParent = frmMain
        frmCKD.Show()
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        frmCKD.MdiParent = frmMain
        frmCKD.Show()
    End Sub

    Private Sub Label14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.MouseEnter
        Label14.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox27_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.MouseEnter
        PictureBox27.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' frmRKD is also opened by the PictureBox11 and Label6 tile further down, so four controls in
    ''' this class lead to this one form. While it is open, any of them shows the same instance.
    ''' </summary>
    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        frmRKD.MdiParent = frmMain
        frmRKD.Show()
    End Sub

    ''' <summary>
    ''' This is the caption half of the PictureBox25 tile and leads to the same frmRKD reference.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        frmRKD.MdiParent = frmMain
        frmRKD.Show()
    End Sub

    Private Sub Label13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox25_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.MouseEnter
        PictureBox25.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' frmYuFD and frmYFD, which the PictureBox13 tile uses, are different references despite their
    ''' similar names. Check which one a tile targets before editing either handler.
    ''' </summary>
    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        frmYuFD.MdiParent = frmMain
        frmYuFD.Show()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        frmYuFD.MdiParent = frmMain
        frmYuFD.Show()
    End Sub
    Private Sub Label9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.MouseEnter
        Label9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.MouseEnter
        PictureBox17.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox15 and Label8 tile opens frmFKD as a child of frmMain.
    ''' </summary>
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        frmFKD.MdiParent = frmMain
        frmFKD.Show()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        frmFKD.MdiParent = frmMain
        frmFKD.Show()
    End Sub

    Private Sub PictureBox15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.MouseEnter
        PictureBox15.Cursor = Cursors.Hand
    End Sub

    Private Sub Label8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        Label8.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This tile targets frmYFD, not the frmYuFD used by the PictureBox17 tile above.
    ''' </summary>
    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        frmYFD.MdiParent = frmMain
        frmYFD.Show()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        frmYFD.MdiParent = frmMain
        frmYFD.Show()
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.MouseEnter
        PictureBox13.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox21 and Label11 tile shows frmTKD inside frmMain.
    ''' </summary>
    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        frmTKD.MdiParent = frmMain
        frmTKD.Show()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        frmTKD.MdiParent = frmMain
        frmTKD.Show()
    End Sub

    Private Sub PictureBox21_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.MouseEnter
        PictureBox21.Cursor = Cursors.Hand
    End Sub

    Private Sub Label11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' frmCGTH is opened here. The PictureBox19 tile further down uses frmCGHT, a name with the
    ''' same letters in a different order.
    ''' </summary>
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        frmCGTH.MdiParent = frmMain
        frmCGTH.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        frmCGTH.MdiParent = frmMain
        frmCGTH.Show()
    End Sub

    Private Sub Label5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseEnter
        PictureBox9.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox23 and Label12 tile shows frmKCZ. The blank line before End Sub has no effect
    ''' on behaviour.
    ''' </summary>
    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        frmKCZ.MdiParent = frmMain
        frmKCZ.Show()

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        frmKCZ.MdiParent = frmMain
        frmKCZ.Show()
    End Sub

    Private Sub PictureBox23_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.MouseEnter
        PictureBox23.Cursor = Cursors.Hand
    End Sub

    Private Sub Label12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This handler is identical to PictureBox25_Click, so the PictureBox11 tile is a second entry
    ''' point to frmRKD. Changing the target here does not change the other tile.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        frmRKD.MdiParent = frmMain
        frmRKD.Show()

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        frmRKD.MdiParent = frmMain
        frmRKD.Show()
    End Sub

    Private Sub PictureBox11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseEnter
        PictureBox11.Cursor = Cursors.Hand
    End Sub

    Private Sub Label6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        Label6.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox7 and Label4 tile opens frmDHD inside frmMain.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        frmDHD.MdiParent = frmMain
        frmDHD.Show()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        frmDHD.MdiParent = frmMain
        frmDHD.Show()
    End Sub

    Private Sub Label4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        Label4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseEnter
        PictureBox7.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This tile opens frmCGHT. Compare it with the PictureBox9 tile, which opens frmCGTH, before
    ''' changing either one.
    ''' </summary>
    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        frmCGHT.MdiParent = frmMain
        frmCGHT.Show()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        frmCGHT.MdiParent = frmMain
        frmCGHT.Show()
    End Sub

    Private Sub Label10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        Label10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.MouseEnter
        PictureBox19.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The _1 suffix has no effect on wiring, because the Handles clause alone binds this method to
    ''' PictureBox5.Click. The method can be renamed freely, but removing PictureBox5 from the
    ''' designer would make the clause fail to compile.
    ''' </summary>
    Private Sub PictureBox5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        frmCGDD.MdiParent = frmMain
        frmCGDD.Show()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        frmCGDD.MdiParent = frmMain
        frmCGDD.Show()
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Label3.Cursor = Cursors.Hand
    End Sub


    Private Sub PictureBox5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The last tile of this region opens frmGYSZB. As with the others, its picture and caption
    ''' share identical steps.
    ''' </summary>
    Private Sub PictureBox108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox108.Click
        frmGYSZB.MdiParent = frmMain
        frmGYSZB.Show()
    End Sub

    Private Sub Label53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label53.Click
        frmGYSZB.MdiParent = frmMain
        frmGYSZB.Show()
    End Sub

    Private Sub PictureBox108_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox108.MouseEnter
        PictureBox108.Cursor = Cursors.Hand
    End Sub

    Private Sub Label53_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label53.MouseEnter
        Label53.Cursor = Cursors.Hand
    End Sub

#End Region

#Region "用于切换"
    ''' <summary>
    ''' This selects TabPage2 in code, just as clicking its header would, so TabControl1's
    ''' selection-change events run as usual. If TabPage2 is already the current page, the selection
    ''' stays as it is.
    ''' </summary>
    Private Sub PictureBox61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox61.Click
        TabControl1.SelectTab(TabPage2)
    End Sub

    ''' <summary>
    ''' The whole Image is replaced with the kcgll resource for hover feedback. The picture box does
    ''' not undo this by itself, which is why the MouseLeave handler below assigns kcgla.
    ''' </summary>
    Private Sub PictureBox61_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox61.MouseEnter
        PictureBox61.Image = My.Resources.kcgll
    End Sub

    ''' <summary>
    ''' This handler and the MouseEnter handler above are the only code keeping the button's look in
    ''' step with the pointer. If either resource is renamed, both handlers must change together.
    ''' </summary>
    Private Sub PictureBox61_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox61.MouseLeave
        PictureBox61.Image = My.Resources.kcgla
    End Sub


    ''' <summary>
    ''' Buttons map to pages in no numbered order (PictureBox61 selects TabPage2, PictureBox60
    ''' selects TabPage8), so read each handler rather than inferring the page from the control
    ''' name.
    ''' </summary>
    Private Sub PictureBox60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox60.Click
        TabControl1.SelectTab(TabPage8)
    End Sub

    ''' <summary>
    ''' This is the hover image for the TabPage8 button. MouseLeave swaps in ywgna.
    ''' </summary>
    Private Sub PictureBox60_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox60.MouseEnter
        PictureBox60.Image = My.Resources.ywgnl
    End Sub

    Private Sub PictureBox60_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox60.MouseLeave
        PictureBox60.Image = My.Resources.ywgna

    End Sub

    ''' <summary>
    ''' The PictureBox64 button selects TabPage5.
    ''' </summary>
    Private Sub PictureBox64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox64.Click
        TabControl1.SelectTab(TabPage5)
    End Sub

    ''' <summary>
    ''' The PictureBox64 button has the same enter/leave image pair pattern, using jcxxl and jcxxa.
    ''' </summary>
    Private Sub PictureBox64_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox64.MouseEnter
        PictureBox64.Image = My.Resources.jcxxl
    End Sub

    Private Sub PictureBox64_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox64.MouseLeave
        PictureBox64.Image = My.Resources.jcxxa
    End Sub
    ''' <summary>
    ''' The PictureBox65 button selects TabPage6.
    ''' </summary>
    Private Sub PictureBox65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox65.Click
        TabControl1.SelectTab(TabPage6)
    End Sub

    Private Sub PictureBox65_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox65.MouseEnter
        PictureBox65.Image = My.Resources.xtszl
    End Sub

    Private Sub PictureBox65_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox65.MouseLeave
        PictureBox65.Image = My.Resources.xtsza
    End Sub

    ''' <summary>
    ''' The PictureBox63 button selects TabPage3.
    ''' </summary>
    Private Sub PictureBox63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox63.Click
        TabControl1.SelectTab(TabPage3)
    End Sub

    Private Sub PictureBox63_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox63.MouseEnter
        PictureBox63.Image = My.Resources.cwgll
    End Sub

    Private Sub PictureBox63_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox63.MouseLeave
        PictureBox63.Image = My.Resources.cwgla
    End Sub

    ''' <summary>
    ''' The PictureBox58 button selects TabPage7.
    ''' </summary>
    Private Sub PictureBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox58.Click
        TabControl1.SelectTab(TabPage7)
    End Sub

    Private Sub PictureBox58_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox58.MouseEnter
        PictureBox58.Image = My.Resources.bbhzl
    End Sub

    Private Sub PictureBox58_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox58.MouseLeave
        PictureBox58.Image = My.Resources.bbhza
    End Sub

    ''' <summary>
    ''' The PictureBox4 button selects TabPage1.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        TabControl1.SelectTab(TabPage1)
    End Sub

    Private Sub PictureBox4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseEnter
        PictureBox4.Image = My.Resources.cggll
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        PictureBox4.Image = My.Resources.cggla
    End Sub

    ''' <summary>
    ''' The PictureBox69 button selects TabPage4. PictureBox71 below selects the same page.
    ''' </summary>
    Private Sub PictureBox69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox69.Click
        TabControl1.SelectTab(TabPage4)
    End Sub

    Private Sub PictureBox69_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox69.MouseEnter
        PictureBox69.Image = My.Resources.htgll
    End Sub

    Private Sub PictureBox69_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox69.MouseLeave
        PictureBox69.Image = My.Resources.htgla
    End Sub

    ''' <summary>
    ''' This selects TabPage4, the same page as PictureBox69, even though the two buttons use
    ''' different image pairs. Changing one button's target leaves the other pointing at TabPage4.
    ''' </summary>
    Private Sub PictureBox71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox71.Click
        TabControl1.SelectTab(TabPage4)
    End Sub

    Private Sub PictureBox71_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox71.MouseEnter
        PictureBox71.Image = My.Resources.lsgll
    End Sub

    Private Sub PictureBox71_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox71.MouseLeave
        PictureBox71.Image = My.Resources.lsgla
    End Sub

    ''' <summary>
    ''' The PictureBox116 button selects TabPage10.
    ''' </summary>
    Private Sub PictureBox116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox116.Click
        TabControl1.SelectTab(TabPage10)
    End Sub

    ''' <summary>
    ''' The PictureBox116 button swaps between xtgll on entry and xtgla on leave, like the other tab
    ''' buttons.
    ''' </summary>
    Private Sub PictureBox116_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox116.MouseEnter
        PictureBox116.Image = My.Resources.xtgll
    End Sub

    Private Sub PictureBox116_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox116.MouseLeave
        PictureBox116.Image = My.Resources.xtgla
    End Sub

    Private Sub TabPage10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage10.Click

    End Sub

#End Region

#Region "系统设置"

    ''' <summary>
    ''' The PictureBox72 and Label35 tile opens frmEmployee as an MDI child of frmMain.
    ''' </summary>
    Private Sub PictureBox72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox72.Click
        frmEmployee.MdiParent = frmMain
        frmEmployee.Show()
    End Sub

    Private Sub PictureBox72_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox72.MouseEnter
        PictureBox72.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This is the same two-step open as PictureBox72_Click.
    ''' </summary>
    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click
        frmEmployee.MdiParent = frmMain
        frmEmployee.Show()
    End Sub

    Private Sub Label35_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.MouseEnter
        Label35.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox76 and Label37 tile shows frmBM inside frmMain.
    ''' </summary>
    Private Sub PictureBox76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox76.Click
        frmBM.MdiParent = frmMain
        frmBM.Show()
    End Sub

    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click
        frmBM.MdiParent = frmMain
        frmBM.Show()
    End Sub

    Private Sub PictureBox76_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox76.MouseEnter
        PictureBox76.Cursor = Cursors.Hand
    End Sub

    Private Sub Label37_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.MouseEnter
        Label37.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Unlike most tiles, this handler does not assign MdiParent, so frmCK keeps whatever parent
    ''' setting it already has. With no parent set, it opens as a separate top-level window that can
    ''' be moved outside frmMain.
    ''' </summary>
    Private Sub PictureBox80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox80.Click
        frmCK.Show()
    End Sub

    ''' <summary>
    ''' Both halves of this tile call Show only, so they treat frmCK the same way.
    ''' </summary>
    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.Click
        frmCK.Show()
    End Sub

    Private Sub Label39_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.MouseEnter
        Label39.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox80_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox80.MouseEnter
        PictureBox80.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox78 and Label38 tile opens frmHW as a child of frmMain.
    ''' </summary>
    Private Sub PictureBox78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox78.Click
        frmHW.MdiParent = frmMain
        frmHW.Show()
    End Sub

    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click
        frmHW.MdiParent = frmMain
        frmHW.Show()
    End Sub

    Private Sub Label38_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.MouseEnter
        Label38.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox78_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox78.MouseEnter
        PictureBox78.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox74 and Label36 tile opens frmGYS as a child of frmMain.
    ''' </summary>
    Private Sub PictureBox74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox74.Click
        frmGYS.MdiParent = frmMain
        frmGYS.Show()
    End Sub

    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click
        frmGYS.MdiParent = frmMain
        frmGYS.Show()
    End Sub

    Private Sub PictureBox74_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox74.MouseEnter
        PictureBox74.Cursor = Cursors.Hand
    End Sub

    Private Sub Label36_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.MouseEnter
        Label36.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Like frmCK, frmGYSLX is shown without setting MdiParent here. Adding the assignment would
    ''' move it into frmMain's client area.
    ''' </summary>
    Private Sub PictureBox92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox92.Click
        frmGYSLX.Show()
    End Sub

    Private Sub Label45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label45.Click
        frmGYSLX.Show()
    End Sub

    Private Sub PictureBox92_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox92.MouseEnter
        PictureBox92.Cursor = Cursors.Hand
    End Sub

    Private Sub Label45_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label45.MouseEnter
        Label45.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The hand cursor for this tile is set by the PictureBox94_MouseEnter and Label46_MouseEnter
    ''' handlers further down, not next to these Click handlers.
    ''' </summary>
    Private Sub PictureBox94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox94.Click
        frmGYSDJ.Show()
    End Sub

    Private Sub Label46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label46.Click
        frmGYSDJ.Show()
    End Sub

    ''' <summary>
    ''' frmGYSLY is shown directly, without assigning frmMain as its parent.
    ''' </summary>
    Private Sub PictureBox96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox96.Click
        frmGYSLY.Show()
    End Sub

    Private Sub PictureBox96_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox96.MouseEnter
        PictureBox96.Cursor = Cursors.Hand
    End Sub

    Private Sub Label47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label47.Click
        frmGYSLY.Show()
    End Sub

    Private Sub Label47_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label47.MouseEnter
        Label47.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox84 and Label41 tile shows frmCGLX with only a Show call, so its window parent
    ''' is not set here.
    ''' </summary>
    Private Sub PictureBox84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox84.Click
        frmCGLX.Show()
    End Sub

    Private Sub Label41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.Click
        frmCGLX.Show()
    End Sub

    Private Sub Label41_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.MouseEnter
        Label41.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox84_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox84.MouseEnter
        PictureBox84.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox90 and Label43 tile opens frmZHXX inside frmMain.
    ''' </summary>
    Private Sub PictureBox90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox90.Click
        frmZHXX.MdiParent = frmMain
        frmZHXX.Show()
    End Sub

    Private Sub PictureBox90_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox90.MouseEnter
        PictureBox90.Cursor = Cursors.Hand
    End Sub

    Private Sub Label43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label43.Click
        frmZHXX.MdiParent = frmMain
        frmZHXX.Show()
    End Sub

    Private Sub Label43_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label43.MouseEnter
        Label43.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox82 and Label40 tile shows frmZFFS directly, the same way as frmCK and frmCGLX.
    ''' </summary>
    Private Sub PictureBox82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox82.Click
        frmZFFS.Show()
    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click
        frmZFFS.Show()
    End Sub

    Private Sub PictureBox82_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox82.MouseEnter
        PictureBox82.Cursor = Cursors.Hand
    End Sub

    Private Sub Label40_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.MouseEnter
        Label40.Cursor = Cursors.Hand
    End Sub

    Private Sub Label93_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label93.MouseEnter
        Label93.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox147_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox147.MouseEnter
        PictureBox147.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' frmWPWH is shown without setting MdiParent in either handler of this tile.
    ''' </summary>
    Private Sub PictureBox145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox145.Click
        frmWPWH.Show()
    End Sub

    Private Sub Label91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label91.Click
        frmWPWH.Show()
    End Sub

    Private Sub PictureBox145_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox145.MouseEnter
        PictureBox145.Cursor = Cursors.Hand
    End Sub

    Private Sub Label91_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label91.MouseEnter
        Label91.Cursor = Cursors.Hand
    End Sub

    Private Sub Label89_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label89.MouseEnter
        Label89.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox143_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox143.MouseEnter
        PictureBox143.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox144 and Label90 tile opens frmHYLX as a child of frmMain.
    ''' </summary>
    Private Sub PictureBox144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox144.Click
        frmHYLX.MdiParent = frmMain
        frmHYLX.Show()
    End Sub

    Private Sub Label90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label90.Click
        frmHYLX.MdiParent = frmMain
        frmHYLX.Show()
    End Sub

    Private Sub PictureBox144_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox144.MouseEnter
        PictureBox144.Cursor = Cursors.Hand
    End Sub

    Private Sub Label90_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label90.MouseEnter
        Label90.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The PictureBox146 and Label92 tile opens frmFWNR inside frmMain. Its cursor handlers follow
    ''' just below.
    ''' </summary>
    Private Sub PictureBox146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox146.Click
        frmFWNR.MdiParent = frmMain
        frmFWNR.Show()
    End Sub

    Private Sub Label92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label92.Click
        frmFWNR.MdiParent = frmMain
        frmFWNR.Show()
    End Sub

    Private Sub Label92_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label92.MouseEnter
        Label92.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox146_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox146.MouseEnter
        PictureBox146.Cursor = Cursors.Hand
    End Sub
#End Region

#Region "采购管理"


    ''' <summary>
    ''' PictureBox70 and Label51 take the hand cursor on hover in the same way as the tiles above.
    ''' </summary>
    Private Sub PictureBox70_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox70.MouseEnter
        PictureBox70.Cursor = Cursors.Hand
    End Sub

    Private Sub Label51_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label51.MouseEnter
        Label51.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This is the cursor half of the PictureBox94 tile, whose click shows frmGYSDJ in the region
    ''' above. Regions only group code in the editor, so where a handler sits has no effect on its
    ''' wiring.
    ''' </summary>
    Private Sub PictureBox94_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox94.MouseEnter
        PictureBox94.Cursor = Cursors.Hand
    End Sub

    Private Sub Label46_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label46.MouseEnter
        Label46.Cursor = Cursors.Hand
    End Sub


#End Region

#Region "库存管理"


    ''' <summary>
    ''' PictureBox67 and Label34 switch to the hand cursor on entry, and the setting stays in effect
    ''' for later hovers.
    ''' </summary>
    Private Sub PictureBox67_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox67.MouseEnter
        PictureBox67.Cursor = Cursors.Hand
    End Sub

    Private Sub Label34_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.MouseEnter
        Label34.Cursor = Cursors.Hand
    End Sub


#End Region

End Class
