Imports System.Data.SqlServerCe

Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ' The reads below add the frame of a window on Windows to the form's Location; counted from
    ' the form's inside as it stands on the screen, they land on the bubbles with any frame or none.
    Private Shadows ReadOnly Property Location As Point
        Get
            ' PointToScreen(Point.Empty) maps the top-left corner of the client area to screen
            ' coordinates, and subtracting a Size from a Point gives a Point. Example: a client
            ' area starting at screen (408, 231) returns (400, 200). The handler then adds 8 and
            ' 31, which lands on (408, 231) again, so the two constants cancel whatever the real
            ' border and caption sizes are. Because the property is Private and Shadows, only
            ' Me.Location inside this class sees this value. Code that holds the form as a Form or
            ' Control still gets the base Location.
            Return PointToScreen(Point.Empty) - New Size(8, 31)
        End Get
    End Property

    ''' <summary>
    ''' Runs on every Timer1 tick and takes one screen snapshot per answer bubble: PictureBoxz into
    ''' gfx and pic, then PictureBox1 through PictureBox194 into gfx1/pic1 through gfx194/pic194,
    ''' 195 copies in all. Each copy reads the pixels shown on the monitor at the bubble's position,
    ''' not the picture box's own Image, so any window, dialog or menu lying over the form at that
    ''' moment is what ends up in the snapshot. Positions are recomputed from live Location values
    ''' on every tick, so a form moved between ticks is followed. The 195 copies still run one after
    ''' another, so anything that repaints or moves while the handler runs can leave early and late
    ''' snapshots of the same tick out of step. Nothing here checks that the form is visible. A spot
    ''' off the screen gives black on Windows, but under Mono its copy throws and logs an X error:
    ''' so while the bubbles don't all stand on the screen nothing is read, and a copy that throws
    ''' all the same (the form moved during the tick) is passed over. A snapshot not read keeps
    ''' what it held: black at first (marked, as Windows' black), then what was last seen there.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Under On Error Resume Next, an exception in any statement sends execution on to the next
        ' statement. Each CopyFromScreen call, continuation lines included, is one statement. So a
        ' throw from the copy itself, from a Location getter or from a pic Size read skips only
        ' that bubble, and the remaining calls still run. The skipped snapshot keeps its earlier
        ' pixels, and nothing is reported.
        On Error Resume Next
        ' Every bubble's chain starts at TableLayoutPanel2, so this one test stands for all 195
        ' reads. If any part of that panel's client area, converted to screen coordinates, falls
        ' outside the bounding rectangle of all monitors, the tick ends here and no snapshot
        ' changes. Example: the virtual screen spans X 0 to 1920 and the panel's client area
        ' starts at screen X 1500 and is 600 wide. It then ends at 2100, so Exit Sub runs even
        ' though most bubbles are on the screen.
        If Not SystemInformation.VirtualScreen.Contains(TableLayoutPanel2.RectangleToScreen(TableLayoutPanel2.ClientRectangle)) Then Exit Sub

        ' The screen position is built by adding Locations up the parent chain. Me.Location is the
        ' form's inside on the screen less (8, 31) (see above), and each TableLayoutPanel and picture box
        ' Location is counted from its parent's client area. The chain must therefore name every
        ' container between the form and the bubble, with none missing and none extra. Fixed +8
        ' and +31 are then added, the same for every bubble in this handler. Example: form at
        ' (100, 50), TableLayoutPanel2 at (3, 3), TableLayoutPanel4 at (0, 40), TableLayoutPanel8
        ' at (10, 5) and PictureBoxz at (20, 30) give X = 100+3+0+10+20+8 = 141 and Y =
        ' 50+3+40+5+30+31 = 159. A block pic.Size wide and high is read from that point and
        ' written at (0, 0) of the destination. So pic must match PictureBoxz in size for the
        ' snapshot to cover exactly the bubble; PictureBoxz's own Size is never read here.
        gfx.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBoxz.Location.X + 8, _
                                     Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBoxz.Location.Y + 31), _
                                          New Point(0, 0), _
                                          pic.Size)


        ' PictureBox1 through PictureBox29 share PictureBoxz's chain (TableLayoutPanel2,
        ' TableLayoutPanel4, TableLayoutPanel8), 30 bubbles counting PictureBoxz. Pairing is by
        ' number only: PictureBoxN is read into gfxN with the size of picN, so renumbering or
        ' swapping any one of the three names sends a bubble's pixels into another bubble's
        ' snapshot. If a box in this group is moved to another panel in the designer, the
        ' TableLayoutPanel8 term has to be changed in both the X and the Y sum. Otherwise the copy
        ' keeps reading the screen where the old parent would have placed it.
        gfx1.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox1.Location.X + 8, _
                                     Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox1.Location.Y + 31), _
                                          New Point(0, 0), _
                                          pic1.Size)

        ' With the client area at screen (500, 300), Me.Location gives (492, 269). Take
        ' TableLayoutPanel2 at (3, 3), TableLayoutPanel4 at (0, 40), TableLayoutPanel8 at (10, 5)
        ' and PictureBox2 at (60, 30). Then X = 492+3+0+10+60+8 = 573 and Y = 269+3+40+5+30+31 =
        ' 378. That is the client origin plus (73, 78), the sum of the chain alone.
        gfx2.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox2.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox2.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic2.Size)

        ' Me.Location is read once for the X sum and again for the Y sum, and each read calls
        ' PointToScreen afresh. If the form moves between the two reads, X comes from the old
        ' position and Y from the new one. PictureBox3's block is then taken from a spot that
        ' matches neither position.
        gfx3.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox3.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox3.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic3.Size)

        ' Only the corner of the block depends on PictureBox4; its width and height come from
        ' pic4.Size. Example: PictureBox4 is made 24 by 24 in the designer while pic4 stays 20 by
        ' 20. The right 4 columns and bottom 4 rows of the bubble are then left out of the
        ' snapshot.
        gfx4.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox4.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox4.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic4.Size)

        ' The three-argument CopyFromScreen copies with SourceCopy. The block therefore replaces
        ' whatever gfx5's surface held from (0, 0) across pic5's width and height, rather than
        ' blending with it. Any part of that surface outside the block keeps its earlier pixels.
        gfx5.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox5.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox5.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic5.Size)

        ' Coordinates can be negative when a monitor lies left of or above the primary one.
        ' Example: a client area at (-1600, 100) gives Me.Location (-1608, 69). With the example
        ' panels and PictureBox6 at (90, 30), X = -1608+3+0+10+90+8 = -1497 and Y =
        ' 69+3+40+5+30+31 = 178. That is a valid read as long as the visibility test at the top
        ' passed.
        gfx6.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox6.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox6.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic6.Size)

        ' X and Y are summed independently, each from its own axis of every Location. If
        ' PictureBox7 sits 30 pixels right of PictureBox6 in the same row, its read point is
        ' exactly 30 pixels further right, with the same Y.
        gfx7.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox7.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox7.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic7.Size)

        ' A Windows Forms timer raises Tick on the UI thread, so the form cannot repaint itself
        ' while this handler runs. Its own bubbles therefore look the same to every copy of one
        ' tick. Only other windows, and whatever lies over the form, can change between copies.
        gfx8.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox8.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox8.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic8.Size)

        ' The next Tick is handled only after this handler returns, so ticks never overlap. If the
        ' 195 copies take longer than Timer1's interval, the snapshots just refresh less often
        ' than the interval suggests.
        gfx9.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox9.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox9.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic9.Size)

        ' Moving TableLayoutPanel8 moves this read and the other 29 of its group by the same
        ' amount. Example: TableLayoutPanel8 going from (10, 5) to (10, 45) moves the reads for
        ' PictureBoxz through PictureBox29 down by 40 pixels on the next tick, with X unchanged.
        gfx10.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox10.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox10.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic10.Size)

        ' If the copy for PictureBox11 throws, gfx11 keeps the pixels of the last tick that
        ' succeeded, while gfx10 and gfx12 hold this tick's. Code that reads the snapshots
        ' together can therefore be comparing pixels taken at different times.
        gfx11.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox11.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox11.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic11.Size)

        ' A box at (0, 0) inside TableLayoutPanel8 is read from that panel's own client corner.
        ' With the example panel positions, PictureBox12 at (0, 0) would be read at the form's
        ' client origin plus (3+0+10, 3+40+5) = (13, 48).
        gfx12.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox12.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox12.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic12.Size)

        ' Inside a TableLayoutPanel, PictureBox13.Location is set by the panel's layout from its
        ' cell, the column widths, the row heights and the box's Margin. Widening a column to its
        ' left moves this Location, and the read follows on the next tick without any change to
        ' this sum.
        gfx13.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox13.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox13.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic13.Size)

        ' Reads go by the computed screen point only. If PictureBox14 extends past
        ' TableLayoutPanel8's visible area and the panel clips it, the clipped part of the block
        ' still records whatever the screen shows there.
        gfx14.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox14.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox14.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic14.Size)

        ' A PictureBox15 with Visible set to False keeps its Location. The copy therefore still
        ' runs and records whatever is drawn on the screen at that spot in the box's place.
        gfx15.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox15.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox15.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic15.Size)

        ' Per tick the handler reads Me.Location 390 times, two PointToScreen calls per bubble. It
        ' also reads each container Location twice per bubble. For this group that is six panel
        ' reads and two box reads on top of the copy itself.
        gfx16.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox16.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox16.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic16.Size)

        ' Example with the client area at (12, 40): Me.Location is (4, 9). With the example panels
        ' and PictureBox17 at (150, 90), X = 4+3+0+10+150+8 = 175 and Y = 9+3+40+5+90+31 = 178.
        ' That equals (12+163, 40+138), the client origin plus the chain.
        gfx17.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox17.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox17.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic17.Size)

        ' For a borderless form the client area starts at the window's own corner. Me.Location
        ' still subtracts (8, 31), and the +8 and +31 here add them back. The read point is
        ' therefore the same as for a bordered form whose client area sits at that spot.
        gfx18.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox18.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox18.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic18.Size)

        ' The position comes from PictureBox19 and the size from pic19. If pic19 were set up for a
        ' box of another size, the read would start at the right spot but cover a block of the
        ' wrong size. Nothing here compares the two.
        gfx19.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox19.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox19.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic19.Size)

        ' Copies run in numeric order, so PictureBox20's snapshot is taken after the 20 earlier
        ' copies of the tick have finished. A screen change during those copies shows up here and
        ' in later snapshots, but not in the earlier ones.
        gfx20.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox20.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox20.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic20.Size)

        ' Each tick writes over the same block of gfx21's surface, so it holds only the latest
        ' reading. Nothing in this handler keeps earlier readings or compares this tick with the
        ' last one.
        gfx21.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox21.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox21.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic21.Size)

        ' A pic22 of 20 by 20 reads 400 pixels: screen columns X to X+19 and rows Y to Y+19. They
        ' go into columns and rows 0 to 19 of the destination.
        gfx22.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox22.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox22.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic22.Size)

        ' The read starts at PictureBox23's outer corner, since Location is the top-left of the
        ' whole control. If the box has a BorderStyle, its border is therefore inside the
        ' snapshot, starting at the first row and column.
        gfx23.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox23.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox23.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic23.Size)

        ' A Padding on PictureBox24 moves its image inward but leaves Location alone. The read
        ' start does not move with the Padding.
        gfx24.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox24.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox24.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic24.Size)

        ' With the example panels, PictureBox25 at (90, 150) lies (3+0+10+90, 3+40+5+150) = (103,
        ' 198) from the client origin. For a client area at (640, 360) that gives the read point
        ' (743, 558).
        gfx25.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox25.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox25.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic25.Size)

        ' TableLayoutPanel4 is the second term both here and for PictureBox30 through
        ' PictureBox59. Moving it shifts 60 reads, PictureBoxz through PictureBox59, by the same
        ' amount. The 135 reads under TableLayoutPanel5 and TableLayoutPanel6 stay where they
        ' were.
        gfx26.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox26.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox26.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic26.Size)

        ' The chain terms for this group are re-read in each of its 30 calls. Within one tick they
        ' give the same numbers every time, unless the layout changes while the handler runs.
        gfx27.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox27.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox27.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic27.Size)

        ' A bubble that straddles two monitors is read as one block in virtual-screen coordinates.
        ' Each part of the block comes from the monitor that shows it.
        gfx28.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox28.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox28.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic28.Size)

        ' Last bubble under TableLayoutPanel8; from the next call on, the third container in the
        ' chain changes.
        gfx29.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel8.Location.X + PictureBox29.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel8.Location.Y + PictureBox29.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic29.Size)

        ' PictureBox30 through PictureBox59 (30 bubbles) sit under TableLayoutPanel11 instead of
        ' TableLayoutPanel8; the first two levels, TableLayoutPanel2 and TableLayoutPanel4, stay
        ' the same. Because TableLayoutPanel11's Location is read live, moving or resizing that
        ' panel, or the rows and columns around it, shifts all 30 captures together without any
        ' change here.
        gfx30.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox30.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox30.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic30.Size)

        ' Example: TableLayoutPanel11 at (150, 5) and the client area at (500, 300), so
        ' Me.Location is (492, 269). With PictureBox31 at (20, 60), X = 492+3+0+150+20+8 = 673 and
        ' Y = 269+3+40+5+60+31 = 408. That is the client origin plus (173, 108).
        gfx31.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox31.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox31.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic31.Size)

        ' Only the third term differs from the TableLayoutPanel8 group. With TableLayoutPanel11 at
        ' (150, 5) and TableLayoutPanel8 at (10, 5), PictureBox32 and PictureBox2 at the same (20,
        ' 30) are read 140 pixels apart on X and at the same Y.
        gfx32.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox32.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox32.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic32.Size)

        ' If pic33 is 32 by 32 while PictureBox33 is 24 by 24, the block takes an 8-pixel strip
        ' beyond the bubble's right and bottom edges. That strip shows whatever lies next to the
        ' bubble on the screen.
        gfx33.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox33.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox33.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic33.Size)

        ' All 30 reads of the TableLayoutPanel8 group finish before this group starts.
        ' PictureBox34 is therefore read after 34 earlier copies of the tick.
        gfx34.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox34.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox34.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic34.Size)

        ' The source point is built with New Point from the two sums, so X and Y are fixed before
        ' CopyFromScreen starts. A form move during the copy itself does not change where this
        ' block is read from.
        gfx35.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox35.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox35.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic35.Size)

        ' A column or row change in TableLayoutPanel4 can move TableLayoutPanel11 but not
        ' TableLayoutPanel8. It then shifts only these 30 reads, because the TableLayoutPanel11
        ' term carries the move.
        gfx36.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox36.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox36.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic36.Size)

        ' PictureBox37 at (20, 180), with TableLayoutPanel11 at (150, 5), lies (3+0+150+20,
        ' 3+40+5+180) = (173, 228) from the client origin. A box lower in the panel is read lower
        ' by exactly its larger Y.
        gfx37.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox37.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox37.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic37.Size)

        ' The destination corner is (0, 0) in every call. The snapshot's top-left pixel is
        ' therefore always the screen pixel at the computed point, whatever size pic38 has.
        gfx38.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox38.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox38.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic38.Size)

        ' Suppose PictureBox39 is moved under TableLayoutPanel8 in the designer. With the example
        ' panels, this sum would then read 140 pixels right of the bubble until its third term is
        ' changed on both axes.
        gfx39.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox39.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox39.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic39.Size)

        ' The +8 and +31 must stay identical across all groups. A different offset on one call
        ' would sample that bubble from a shifted spot while every other bubble stays aligned, and
        ' the snapshots would then no longer be comparable.
        gfx40.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox40.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox40.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic40.Size)

        ' Example: TableLayoutPanel11 placed at (150, 25) instead of (150, 5). PictureBox41's read
        ' and the other 29 of this group move 20 pixels down, and X stays the same.
        gfx41.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox41.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox41.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic41.Size)


        ' This group's chain has the same depth as the first. Each call again reads three panel
        ' Locations on each axis, six in all, besides the box and Me.Location.
        gfx42.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox42.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox42.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic42.Size)

        ' Example with the client area at (1000, 80): Me.Location is (992, 49). With PictureBox43
        ' at (50, 90), X = 992+3+0+150+50+8 = 1203 and Y = 49+3+40+5+90+31 = 218.
        gfx43.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox43.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox43.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic43.Size)

        ' A menu or tooltip that opens over PictureBox44 partway through the handler appears in
        ' this snapshot and the later ones. It does not appear in the snapshots already taken this
        ' tick.
        gfx44.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox44.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox44.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic44.Size)

        ' gfx45 is only written to here; this handler never reads the captured pixels back or acts
        ' on them.
        gfx45.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox45.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox45.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic45.Size)

        ' Example: PictureBox46 one row below PictureBox45, with rows 30 pixels apart. It is read
        ' exactly 30 pixels lower, with the same X.
        gfx46.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox46.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox46.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic46.Size)

        ' Any Margin on PictureBox47 is already part of its Location within the cell, so no margin
        ' term appears in either sum.
        gfx47.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox47.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox47.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic47.Size)

        ' PictureBox48 at (120, 150) lies (3+0+150+120, 3+40+5+150) = (273, 198) from the client
        ' origin, with the example panels.
        gfx48.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox48.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox48.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic48.Size)

        ' A throw here leaves gfx49 with its previous pixels. The next call still runs, because On
        ' Error Resume Next resumes after this whole statement.
        gfx49.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox49.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox49.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic49.Size)

        gfx50.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox50.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox50.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic50.Size)


        ' PictureBox51 is read after 51 earlier copies of the tick. Any screen change during those
        ' copies is seen here but not by PictureBoxz.
        gfx51.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox51.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox51.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic51.Size)

        ' TableLayoutPanel11's Location is re-read for each of the 30 calls in this group. Within
        ' one tick these reads return the same value unless the layout changes mid-handler.
        gfx52.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox52.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox52.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic52.Size)

        ' If PictureBox53 is docked or anchored in its cell, resizing the panel changes its
        ' Location. The next tick reads from the new spot.
        gfx53.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox53.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox53.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic53.Size)

        ' Example: a client area at (-1200, 200) gives Me.Location (-1208, 169). With PictureBox54
        ' at (20, 90), X = -1208+3+0+150+20+8 = -1027 and Y = 169+3+40+5+90+31 = 338.
        gfx54.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox54.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox54.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic54.Size)

        ' Only the box's Location, not its Size, is read from PictureBox55. Enlarging the box in
        ' the designer leaves the read block at pic55's size.
        gfx55.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox55.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox55.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic55.Size)

        ' If TableLayoutPanel11 is hidden, its Location still enters the sum. The copy then
        ' records whatever the screen shows at that spot.
        gfx56.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox56.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox56.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic56.Size)

        ' Each call's source point is in screen coordinates, while the destination point is in the
        ' snapshot's own coordinates. Only the first argument changes from bubble to bubble.
        gfx57.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox57.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox57.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic57.Size)

        ' Another window dragged across PictureBox58 while the handler runs replaces the bubble's
        ' pixels in this snapshot with its own.
        gfx58.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox58.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox58.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic58.Size)

        ' Last bubble under TableLayoutPanel11; the next group is nested one level deeper.
        gfx59.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel4.Location.X + TableLayoutPanel11.Location.X + PictureBox59.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel4.Location.Y + TableLayoutPanel11.Location.Y + PictureBox59.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic59.Size)

        ' PictureBox60 through PictureBox84 (25 bubbles) sit four panels deep: TableLayoutPanel2,
        ' TableLayoutPanel5, TableLayoutPanel25, TableLayoutPanel32. Every one of the four has to
        ' appear in both sums, since dropping one shifts the capture by exactly that panel's
        ' offset. Example: form at (100, 50), TableLayoutPanel2 at (3, 3), TableLayoutPanel5 at
        ' (200, 0), TableLayoutPanel25 at (0, 20), TableLayoutPanel32 at (5, 5) and PictureBox60
        ' at (12, 18). That gives X = 100+3+200+0+5+12+8 = 328 and Y = 50+3+0+20+5+18+31 = 127,
        ' and a block pic60.Size in size is read from there.
        gfx60.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox60.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox60.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic60.Size)

        ' This chain is one panel deeper than the first two groups, so each sum has six Location
        ' terms before the constant. In the example layout, leaving out TableLayoutPanel25 would
        ' read PictureBox61 20 pixels too high.
        gfx61.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox61.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox61.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic61.Size)

        ' Example with the client area at (700, 120): Me.Location is (692, 89). With PictureBox62
        ' at (40, 18), X = 692+3+200+0+5+40+8 = 948 and Y = 89+3+0+20+5+18+31 = 166, the client
        ' origin plus (248, 46).
        gfx62.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox62.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox62.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic62.Size)

        ' TableLayoutPanel5 is the second level for this group, for PictureBox85 through
        ' PictureBox109 and for PictureBox185 through PictureBox194. Moving it shifts 60 reads in
        ' all: 25, 25 and 10.
        gfx63.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox63.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox63.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic63.Size)

        ' TableLayoutPanel32 is the innermost panel here. Rearranging its rows or columns changes
        ' only these 25 box Locations, and the other groups stay put.
        gfx64.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox64.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox64.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic64.Size)

        ' PictureBox65 is read after 65 earlier copies of the tick. This is the first bubble so
        ' far with a four-panel chain after PictureBox60.
        gfx65.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox65.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox65.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic65.Size)

        ' Each call in this group reads eight panel Locations, four on each axis, plus the box
        ' twice and Me.Location twice. That is two panel reads per call more than in the first two
        ' groups.
        gfx66.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox66.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox66.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic66.Size)

        ' If this copy throws, only gfx66 keeps old pixels; the rest of the group is still read
        ' this tick.
        gfx67.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox67.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox67.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic67.Size)

        ' If pic68 is 16 by 16 while PictureBox68 is 24 by 24, only the top-left 16 by 16 of the
        ' bubble is captured, and its right and bottom 8 pixels are missed.
        gfx68.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox68.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox68.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic68.Size)

        ' Example: two boxes in the same column of TableLayoutPanel32 at Y 18 and 48. They are
        ' read 30 pixels apart vertically, with equal X.
        gfx69.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox69.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox69.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic69.Size)

        ' A Location can be negative when a box is placed partly outside its parent. The sum still
        ' holds, and the read then starts left of or above the panel's client area.
        gfx70.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox70.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox70.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic70.Size)

        ' If TableLayoutPanel25 is hidden, its Location still counts. The reads for this group
        ' then record whatever the screen shows in its place.
        gfx71.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox71.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox71.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic71.Size)

        ' Example with the client area at (80, 60): Me.Location is (72, 29). With PictureBox72 at
        ' (100, 90), X = 72+3+200+0+5+100+8 = 388 and Y = 29+3+0+20+5+90+31 = 178.
        gfx72.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox72.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox72.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic72.Size)

        ' New Point(0, 0) names the destination corner, not a screen point; only the first
        ' argument is in screen coordinates.
        gfx73.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox73.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox73.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic73.Size)

        ' Another application's window dragged across PictureBox74 during the tick is recorded in
        ' place of the bubble.
        gfx74.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox74.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox74.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic74.Size)

        ' If PictureBox75 has a BorderStyle, the border is inside the read block, because Location
        ' marks the control's outer corner.
        gfx75.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox75.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox75.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic75.Size)

        ' Moving TableLayoutPanel2 shifts all 195 reads equally, since it is the first term in
        ' every chain. Moving the form does the same through Me.Location.
        gfx76.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox76.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox76.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic76.Size)

        ' Nothing here requires all pic sizes to be equal. pic77 may differ from pic76, and each
        ' snapshot is then read at its own size.
        gfx77.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox77.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox77.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic77.Size)

        ' With the example panels, a box at (0, 0) in TableLayoutPanel32 is read at the client
        ' origin plus (3+200+0+5, 3+0+20+5) = (208, 28).
        gfx78.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox78.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox78.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic78.Size)

        ' Past this point the third and fourth containers change while TableLayoutPanel5 stays the
        ' second level.
        gfx79.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox79.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox79.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic79.Size)

        ' PictureBox80 is read after 80 earlier copies of the tick. By then, each group under
        ' TableLayoutPanel4 has finished.
        gfx80.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox80.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox80.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic80.Size)

        ' A throw in this copy leaves gfx81 with older pixels than gfx80 and gfx82. Code comparing
        ' neighbouring snapshots may see pixels from different ticks.
        gfx81.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox81.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox81.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic81.Size)

        ' Example: a column of TableLayoutPanel5 to the left of TableLayoutPanel25 is widened by
        ' 12 pixels. TableLayoutPanel25's Location moves, and with it this read and its 24
        ' neighbours move 12 pixels right.
        gfx82.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox82.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox82.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic82.Size)

        ' This handler never creates gfx83 or pic83. If either is Nothing when the tick runs, the
        ' call throws and is skipped, and that bubble gets no fresh snapshot.
        gfx83.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox83.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox83.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic83.Size)

        ' Last bubble under TableLayoutPanel25 and TableLayoutPanel32.
        gfx84.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel25.Location.X + TableLayoutPanel32.Location.X + PictureBox84.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel25.Location.Y + TableLayoutPanel32.Location.Y + PictureBox84.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic84.Size)

        ' PictureBox85 through PictureBox109 (25 bubbles) use TableLayoutPanel2,
        ' TableLayoutPanel5, TableLayoutPanel27, TableLayoutPanel36. They share the second level
        ' with the previous group, so moving TableLayoutPanel5 shifts both groups, 50 bubbles in
        ' all, by the same amount.
        gfx85.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox85.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox85.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic85.Size)

        ' Example with TableLayoutPanel27 at (0, 260), TableLayoutPanel36 at (5, 5) and the client
        ' area at (100, 50), so Me.Location is (92, 19). With PictureBox86 at (40, 18), X =
        ' 92+3+200+0+5+40+8 = 348 and Y = 19+3+0+260+5+18+31 = 336.
        gfx86.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox86.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox86.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic86.Size)

        ' Compare PictureBox87 with PictureBox62, both at (40, 18) in their panels. The reads
        ' differ only by TableLayoutPanel27 against TableLayoutPanel25 and TableLayoutPanel36
        ' against TableLayoutPanel32. With the example values, this one is 240 pixels lower.
        gfx87.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox87.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox87.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic87.Size)

        ' In the example layout, leaving out the TableLayoutPanel27 term would read 260 pixels too
        ' high. The read would then land in the area of the previous group.
        gfx88.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox88.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox88.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic88.Size)

        ' PictureBox89 is read after 89 earlier copies of the tick, all taken one after another on
        ' the UI thread.
        gfx89.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox89.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox89.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic89.Size)

        ' On a throw, gfx90 keeps the pixels from its last successful copy. This is black if no
        ' copy has succeeded yet.
        gfx90.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox90.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox90.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic90.Size)

        ' If pic91 is 20 by 20 and PictureBox91 is 24 by 20, the block misses the bubble's right 4
        ' columns but covers its full height.
        gfx91.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox91.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox91.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic91.Size)

        ' The two sums are finished before New Point is built. The point then holds fixed values
        ' for the whole copy.
        gfx92.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox92.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox92.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic92.Size)

        ' Me.Location is read twice here, once per axis. A form drag during those two reads can
        ' give an X from one position and a Y from another.
        gfx93.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox93.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox93.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic93.Size)

        ' Each call in this group reads TableLayoutPanel2, TableLayoutPanel5, TableLayoutPanel27
        ' and TableLayoutPanel36 on both axes, eight panel reads before the box.
        gfx94.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox94.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox94.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic94.Size)

        ' If TableLayoutPanel36 clips part of PictureBox95, the hidden part of the block still
        ' records whatever the screen shows there.
        gfx95.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox95.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox95.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic95.Size)

        ' Example with a monitor above the primary and the client area at (200, -900): Me.Location
        ' is (192, -931). With PictureBox96 at (70, 48), X = 192+3+200+0+5+70+8 = 478 and Y =
        ' -931+3+0+260+5+48+31 = -584.
        gfx96.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox96.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox96.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic96.Size)

        ' Only the block from (0, 0) to pic97's size changes on gfx97's surface. Pixels outside
        ' the block stay as they were.
        gfx97.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox97.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox97.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic97.Size)

        ' A dialog opened over PictureBox98 during the tick is recorded in this snapshot instead
        ' of the bubble.
        gfx98.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox98.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox98.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic98.Size)

        ' A Margin on TableLayoutPanel36 is already part of its Location. The chain therefore
        ' needs no extra term for it.
        gfx99.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox99.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox99.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic99.Size)

        ' Nothing here loops; each bubble's call names its box, gfx and pic directly by number.
        gfx100.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox100.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox100.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic100.Size)

        ' With the example panels, PictureBox101 at (130, 90) lies (3+200+0+5+130, 3+0+260+5+90) =
        ' (338, 358) from the client origin.
        gfx101.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox101.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox101.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic101.Size)

        ' If PictureBox102 is hidden, the copy still runs at its Location and records whatever is
        ' drawn there on the screen.
        gfx102.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox102.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox102.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic102.Size)

        ' Widening a column of TableLayoutPanel36 moves only the boxes to its right. Reads for
        ' boxes to its left keep their X.
        gfx103.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox103.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox103.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic103.Size)

        ' A row added above PictureBox104 in TableLayoutPanel36 pushes it down by that row's
        ' height. Boxes in the rows above keep their reads.
        gfx104.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox104.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox104.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic104.Size)

        ' If this copy throws, gfx105 keeps its older pixels and the handler goes on with
        ' PictureBox106.
        gfx105.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox105.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox105.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic105.Size)

        ' Moving TableLayoutPanel27 shifts the 25 reads of this group, and only these, by the same
        ' amount.
        gfx106.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox106.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox106.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic106.Size)

        ' The read covers pic107's width and height. A box enlarged without changing pic107 is
        ' only partly captured.
        gfx107.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox107.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox107.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic107.Size)

        ' PictureBox108 is read after 108 earlier copies of the tick.
        gfx108.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox108.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox108.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic108.Size)

        ' Last bubble under TableLayoutPanel27 and TableLayoutPanel36; the next group changes the
        ' second level to TableLayoutPanel6.
        gfx109.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel27.Location.X + TableLayoutPanel36.Location.X + PictureBox109.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel27.Location.Y + TableLayoutPanel36.Location.Y + PictureBox109.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic109.Size)

        ' PictureBox110 through PictureBox134 (25 bubbles) use TableLayoutPanel2,
        ' TableLayoutPanel6, TableLayoutPanel26, TableLayoutPanel34. From here up to PictureBox184
        ' the second level is TableLayoutPanel6, not TableLayoutPanel5. A box copied from an
        ' earlier call and left with TableLayoutPanel5 in its sum would read the wrong column of
        ' the form.
        gfx110.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox110.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox110.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic110.Size)

        ' Example with TableLayoutPanel6 at (420, 0), TableLayoutPanel26 at (0, 20),
        ' TableLayoutPanel34 at (5, 5) and the client area at (100, 50), so Me.Location is (92,
        ' 19). With PictureBox111 at (12, 18), X = 92+3+420+0+5+12+8 = 540 and Y =
        ' 19+3+0+20+5+18+31 = 96.
        gfx111.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox111.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox111.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic111.Size)

        ' PictureBox112 and PictureBox61 at the same box spot, with matching inner panels, are
        ' read 220 pixels apart on X in the example layout. That is TableLayoutPanel6's 420
        ' against TableLayoutPanel5's 200.
        gfx112.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox112.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox112.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic112.Size)

        ' Moving TableLayoutPanel6 shifts 75 reads. The other 120, under TableLayoutPanel4 and
        ' TableLayoutPanel5, are not affected.
        gfx113.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox113.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox113.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic113.Size)

        ' PictureBox114 is read after 114 earlier copies of the tick.
        gfx114.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox114.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox114.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic114.Size)

        ' A throw while reading any term of this sum skips just this copy; gfx115 keeps what it
        ' held.
        gfx115.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox115.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox115.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic115.Size)

        ' Me.Location is recomputed for X and again for Y. Both reads come from the form's live
        ' position at that moment.
        gfx116.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox116.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox116.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic116.Size)

        ' If pic117 is 28 by 28 and PictureBox117 is 24 by 24, the snapshot also takes a 4-pixel
        ' strip past the bubble's right and bottom edges.
        gfx117.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox117.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox117.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic117.Size)

        ' A menu or tooltip that opens over PictureBox118 during the tick appears in this snapshot
        ' instead of the bubble.
        gfx118.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox118.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox118.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic118.Size)

        ' The +8 and +31 added here undo the (8, 31) taken off inside Me.Location. The sum
        ' therefore starts, in effect, at the form's client origin.
        gfx119.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox119.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox119.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic119.Size)

        ' The block lands at (0, 0) on gfx120's surface, whatever the bubble's screen position.
        gfx120.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox120.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox120.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic120.Size)

        ' PictureBox121's Location comes from its cell in TableLayoutPanel34. Changing that
        ' panel's column widths or row heights moves the read on the next tick.
        gfx121.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox121.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox121.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic121.Size)

        ' Example with a monitor left of the primary and the client area at (-1900, 100):
        ' Me.Location is (-1908, 69). With PictureBox122 at (12, 18), X = -1908+3+420+0+5+12+8 =
        ' -1460.
        gfx122.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox122.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox122.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic122.Size)


        ' With the example panels, a box at (0, 0) in TableLayoutPanel34 is read at the client
        ' origin plus (3+420+0+5, 3+0+20+5) = (428, 28).
        gfx123.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox123.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox123.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic123.Size)

        ' If TableLayoutPanel34 clips part of PictureBox124, the clipped part of the block still
        ' takes whatever the screen shows there.
        gfx124.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox124.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox124.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic124.Size)

        ' A PictureBox125 with Visible set to False is still read at its Location, and records
        ' whatever is drawn there.
        gfx125.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox125.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox125.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic125.Size)

        ' A row added above PictureBox126 in TableLayoutPanel34 moves its read down by that row's
        ' height. Boxes above it are unaffected.
        gfx126.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox126.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox126.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic126.Size)

        ' This handler never creates gfx127 or pic127. If either is Nothing, the call throws and
        ' is skipped.
        gfx127.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox127.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox127.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic127.Size)

        ' A bubble that straddles two monitors is read as one block, each part from the monitor
        ' that shows it.
        gfx128.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox128.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox128.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic128.Size)


        ' Example with the client area at (1300, 700): Me.Location is (1292, 669). With
        ' PictureBox129 at (100, 120), X = 1292+3+420+0+5+100+8 = 1828 and Y = 669+3+0+20+5+120+31
        ' = 848.
        gfx129.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox129.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox129.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic129.Size)

        ' A box 30 pixels right of PictureBox129 in the same row is read exactly 30 pixels further
        ' right, with the same Y.
        gfx130.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox130.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox130.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic130.Size)

        ' SourceCopy replaces the destination pixels in the block; nothing of gfx131's earlier
        ' content shows through.
        gfx131.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox131.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox131.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic131.Size)

        ' PictureBox132 is read after 132 earlier copies of the tick.
        gfx132.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox132.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox132.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic132.Size)


        ' On a throw gfx133 stays as it was, while the rest of the group is still read this tick.
        gfx133.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox133.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox133.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic133.Size)

        ' Last bubble under TableLayoutPanel26 and TableLayoutPanel34.
        gfx134.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel26.Location.X + TableLayoutPanel34.Location.X + PictureBox134.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel26.Location.Y + TableLayoutPanel34.Location.Y + PictureBox134.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic134.Size)

        ' PictureBox135 through PictureBox159 (25 bubbles) use TableLayoutPanel2,
        ' TableLayoutPanel6, TableLayoutPanel28, TableLayoutPanel38. The X and Y sums must name
        ' the same four panels. A panel present in only one sum shifts the capture along that axis
        ' alone, by that panel's offset on it.
        gfx135.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox135.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox135.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic135.Size)

        ' Example with TableLayoutPanel28 at (0, 260), TableLayoutPanel38 at (5, 5) and the client
        ' area at (100, 50). With PictureBox136 at (40, 18), X = 92+3+420+0+5+40+8 = 568 and Y =
        ' 19+3+0+260+5+18+31 = 336.
        gfx136.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox136.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox136.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic136.Size)

        ' In the example layout, PictureBox137 is read 220 pixels right of a box at the same spot
        ' in the TableLayoutPanel27 group, and at the same Y.
        gfx137.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox137.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox137.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic137.Size)

        ' In the example layout, leaving out the TableLayoutPanel28 term would read 260 pixels too
        ' high, inside the TableLayoutPanel26 group's area.
        gfx138.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox138.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox138.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic138.Size)

        ' PictureBox139 is read after 139 earlier copies of the tick.
        gfx139.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox139.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox139.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic139.Size)

        ' Me.Location is read once for each axis. A form move between the two reads mixes
        ' positions for this bubble only.
        gfx140.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox140.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox140.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic140.Size)


        ' If this copy throws, gfx141 keeps older pixels than its neighbours in the group.
        gfx141.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox141.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox141.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic141.Size)

        ' If pic142 is smaller than PictureBox142, the snapshot covers only the bubble's top-left
        ' part.
        gfx142.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox142.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox142.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic142.Size)

        ' Only the block from (0, 0) on gfx143's surface is replaced; the rest of the surface is
        ' untouched.
        gfx143.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox143.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox143.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic143.Size)

        ' PictureBox144's Location is set by TableLayoutPanel38's layout. Changing that layout
        ' moves the read on the next tick.
        gfx144.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox144.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox144.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic144.Size)

        ' Another window passing over PictureBox145 during the tick is recorded in this snapshot.
        gfx145.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox145.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox145.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic145.Size)


        ' Two boxes in one column of TableLayoutPanel38, at Y 18 and 48, are read 30 pixels apart
        ' vertically, with the same X.
        gfx146.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox146.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox146.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic146.Size)

        ' If PictureBox147 is hidden, the copy still runs at its Location.
        gfx147.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox147.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox147.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic147.Size)

        ' A box clipped by TableLayoutPanel38 is still read in full; the clipped part records
        ' whatever the screen shows there.
        gfx148.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox148.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox148.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic148.Size)


        ' With a monitor above the primary, Y can be negative. The read is still valid if the
        ' visibility test at the top passed.
        gfx149.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox149.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox149.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic149.Size)

        ' PictureBox150 is the 151st copy of the tick, counting PictureBoxz first; 44 copies
        ' remain after it.
        gfx150.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox150.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox150.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic150.Size)

        ' This handler never creates gfx151 or pic151. If either is Nothing, the call throws and
        ' is skipped.
        gfx151.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox151.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox151.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic151.Size)


        ' A bubble that straddles two monitors is read as one block in virtual-screen coordinates.
        gfx152.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox152.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox152.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic152.Size)

        ' A row added above PictureBox153 in TableLayoutPanel38 moves its read down by that row's
        ' height.
        gfx153.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox153.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox153.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic153.Size)


        ' With the example panels, PictureBox154 at (130, 90) lies (3+420+0+5+130, 3+0+260+5+90) =
        ' (558, 358) from the client origin.
        gfx154.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox154.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox154.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic154.Size)


        ' Moving TableLayoutPanel28 shifts these 25 reads together, and no others.
        gfx155.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox155.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox155.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic155.Size)

        ' A Padding on PictureBox156 does not move its Location, so the read start stays at the
        ' outer corner.
        gfx156.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox156.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox156.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic156.Size)

        ' If PictureBox157 has a BorderStyle, the border is inside the read block.
        gfx157.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox157.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox157.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic157.Size)

        ' Ticks never overlap, so PictureBox158 is read at most once per tick.
        gfx158.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox158.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox158.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic158.Size)

        ' Last bubble under TableLayoutPanel28 and TableLayoutPanel38.
        gfx159.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel28.Location.X + TableLayoutPanel38.Location.X + PictureBox159.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel28.Location.Y + TableLayoutPanel38.Location.Y + PictureBox159.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic159.Size)

        ' PictureBox160 through PictureBox184 (25 bubbles) use TableLayoutPanel2,
        ' TableLayoutPanel6, TableLayoutPanel29, TableLayoutPanel40. This is the third group under
        ' TableLayoutPanel6, so moving that panel shifts 75 bubbles at once.
        gfx160.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox160.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox160.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic160.Size)

        ' Example with TableLayoutPanel29 at (0, 500), TableLayoutPanel40 at (5, 5) and the client
        ' area at (100, 50). With PictureBox161 at (12, 18), X = 92+3+420+0+5+12+8 = 540 and Y =
        ' 19+3+0+500+5+18+31 = 576.
        gfx161.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox161.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox161.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic161.Size)

        ' In the example layout, PictureBox162 is read 240 pixels below a box at the same spot in
        ' the TableLayoutPanel28 group, with the same X.
        gfx162.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox162.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox162.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic162.Size)

        ' PictureBox163 is read after 163 earlier copies of the tick.
        gfx163.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox163.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox163.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic163.Size)

        ' If this copy throws, gfx164 keeps its earlier pixels, and the handler moves on to
        ' PictureBox165.
        gfx164.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox164.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox164.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic164.Size)

        ' Me.Location is re-read here on both axes, so the form's latest position is used for this
        ' bubble.
        gfx165.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox165.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox165.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic165.Size)

        ' If pic166 is 20 by 20 and PictureBox166 is 24 by 24, the right and bottom 4 pixels of
        ' the bubble are not captured.
        gfx166.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox166.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox166.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic166.Size)

        ' A menu opened over PictureBox167 during the tick is recorded in its place.
        gfx167.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox167.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox167.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic167.Size)

        ' The +8 and +31 cancel Me.Location's offset, so the read is the client origin plus this
        ' chain.
        gfx168.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox168.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox168.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic168.Size)

        ' The destination corner (0, 0) is the same for all 195 calls.
        gfx169.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox169.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox169.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic169.Size)

        ' PictureBox170's Location follows TableLayoutPanel40's layout. A column change there
        ' moves the read on the next tick.
        gfx170.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox170.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox170.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic170.Size)

        ' With a monitor left of the primary, X can be negative. The sum and the copy still work
        ' the same way.
        gfx171.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox171.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox171.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic171.Size)

        ' With the example panels, a box at (0, 0) in TableLayoutPanel40 is read at the client
        ' origin plus (3+420+0+5, 3+0+500+5) = (428, 508).
        gfx172.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox172.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox172.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic172.Size)

        ' If TableLayoutPanel40 clips part of PictureBox173, the clipped part still takes whatever
        ' the screen shows there.
        gfx173.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox173.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox173.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic173.Size)

        ' If PictureBox174 is hidden, its Location is still read and the copy still runs.
        gfx174.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox174.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox174.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic174.Size)

        ' A row added above PictureBox175 in TableLayoutPanel40 moves its read down by that row's
        ' height.
        gfx175.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox175.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox175.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic175.Size)

        ' This handler never creates gfx176 or pic176. If either is Nothing, the call is skipped.
        gfx176.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox176.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox176.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic176.Size)

        ' A bubble that straddles two monitors is read as one block, with each part taken from its
        ' own monitor.
        gfx177.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox177.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox177.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic177.Size)

        ' Example with the client area at (60, 40): Me.Location is (52, 9). With PictureBox178 at
        ' (100, 90), X = 52+3+420+0+5+100+8 = 588 and Y = 9+3+0+500+5+90+31 = 638.
        gfx178.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox178.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox178.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic178.Size)


        ' Two boxes in one row of TableLayoutPanel40, 30 pixels apart, are read 30 pixels apart on
        ' X, with the same Y.
        gfx179.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox179.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox179.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic179.Size)

        ' Moving TableLayoutPanel29 shifts these 25 reads, and only these.
        gfx180.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox180.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox180.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic180.Size)


        ' On a throw gfx181 keeps its old pixels, while later calls in the group still run.
        gfx181.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox181.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox181.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic181.Size)

        ' PictureBox182 is read after 182 earlier copies of the tick.
        gfx182.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox182.Location.X + 8, _
                                   Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox182.Location.Y + 31), _
                                        New Point(0, 0), _
                                        pic182.Size)

        ' If pic183 is larger than PictureBox183, the snapshot includes pixels from beside the
        ' bubble.
        gfx183.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox183.Location.X + 8, _
                               Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox183.Location.Y + 31), _
                                    New Point(0, 0), _
                                    pic183.Size)

        ' Last bubble under TableLayoutPanel29 and TableLayoutPanel40. The next group goes back to
        ' TableLayoutPanel5 at the second level rather than staying under TableLayoutPanel6.
        gfx184.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel6.Location.X + TableLayoutPanel29.Location.X + TableLayoutPanel40.Location.X + PictureBox184.Location.X + 8, _
                               Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel6.Location.Y + TableLayoutPanel29.Location.Y + TableLayoutPanel40.Location.Y + PictureBox184.Location.Y + 31), _
                                    New Point(0, 0), _
                                    pic184.Size)

        ' PictureBox185 through PictureBox194, the last 10 bubbles, use TableLayoutPanel2,
        ' TableLayoutPanel5, TableLayoutPanel30, TableLayoutPanel42. Across the handler the groups
        ' hold 30, 30, 25, 25, 25, 25, 25 and 10 bubbles, 195 in total. Adding a bubble means
        ' adding a matching PictureBox, gfx and pic triple and a call with that box's full
        ' container chain. Nothing here enumerates the form's controls on its own.
        gfx185.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel30.Location.X + TableLayoutPanel42.Location.X + PictureBox185.Location.X + 8, _
                              Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel30.Location.Y + + TableLayoutPanel42.Location.Y + PictureBox185.Location.Y + 31), _
                                   New Point(0, 0), _
                                   pic185.Size)

        ' The doubled plus before TableLayoutPanel42.Location.Y is a unary plus on an Integer. It
        ' leaves the value unchanged, so the Y sum is the same as one with a single plus.
        gfx186.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel30.Location.X + TableLayoutPanel42.Location.X + PictureBox186.Location.X + 8, _
                             Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel30.Location.Y + +TableLayoutPanel42.Location.Y + PictureBox186.Location.Y + 31), _
                                  New Point(0, 0), _
                                  pic186.Size)

        ' Example with TableLayoutPanel30 at (0, 500), TableLayoutPanel42 at (5, 5) and the client
        ' area at (100, 50). With PictureBox187 at (40, 18), X = 92+3+200+0+5+40+8 = 348 and Y =
        ' 19+3+0+500+5+18+31 = 576.
        gfx187.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel30.Location.X + TableLayoutPanel42.Location.X + PictureBox187.Location.X + 8, _
                            Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel30.Location.Y + +TableLayoutPanel42.Location.Y + PictureBox187.Location.Y + 31), _
                                 New Point(0, 0), _
                                 pic187.Size)

        ' In the example layout, PictureBox188 is read 220 pixels left of a box at the same spot
        ' in the TableLayoutPanel29 group, with the same Y.
        gfx188.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel30.Location.X + TableLayoutPanel42.Location.X + PictureBox188.Location.X + 8, _
                        Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel30.Location.Y + + TableLayoutPanel42.Location.Y + PictureBox188.Location.Y + 31), _
                             New Point(0, 0), _
                             pic188.Size)

        ' The continuation lines here are indented differently from the earlier calls. Indentation
        ' has no effect on the sums.
        gfx189.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel30.Location.X + TableLayoutPanel42.Location.X + PictureBox189.Location.X + 8, _
                       Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel30.Location.Y + + TableLayoutPanel42.Location.Y + PictureBox189.Location.Y + 31), _
                            New Point(0, 0), _
                            pic189.Size)

        ' PictureBox190 is the 191st copy of the tick; four copies remain after it.
        gfx190.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel30.Location.X + TableLayoutPanel42.Location.X + PictureBox190.Location.X + 8, _
                       Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel30.Location.Y + + TableLayoutPanel42.Location.Y + PictureBox190.Location.Y + 31), _
                            New Point(0, 0), _
                            pic190.Size)

        ' Moving TableLayoutPanel30 or TableLayoutPanel42 shifts only these 10 reads.
        gfx191.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel30.Location.X + TableLayoutPanel42.Location.X + PictureBox191.Location.X + 8, _
                       Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel30.Location.Y + + TableLayoutPanel42.Location.Y + PictureBox191.Location.Y + 31), _
                            New Point(0, 0), _
                            pic191.Size)

        ' If this copy throws, gfx192 keeps its earlier pixels and the last two bubbles are still
        ' read.
        gfx192.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel30.Location.X + TableLayoutPanel42.Location.X + PictureBox192.Location.X + 8, _
                       Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel30.Location.Y + + TableLayoutPanel42.Location.Y + PictureBox192.Location.Y + 31), _
                            New Point(0, 0), _
                            pic192.Size)

        ' The block read for PictureBox193 is pic193's width and height, starting at the box's
        ' outer corner.
        gfx193.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel30.Location.X + TableLayoutPanel42.Location.X + PictureBox193.Location.X + 8, _
                       Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel30.Location.Y + + TableLayoutPanel42.Location.Y + PictureBox193.Location.Y + 31), _
                            New Point(0, 0), _
                            pic193.Size)

        ' Final copy of the tick. Once it returns, every gfx/pic pair from gfx through gfx194
        ' holds pixels from this tick, unless an earlier call threw and ended the handler.
        gfx194.CopyFromScreen(New Point(Me.Location.X + TableLayoutPanel2.Location.X + TableLayoutPanel5.Location.X + TableLayoutPanel30.Location.X + TableLayoutPanel42.Location.X + PictureBox194.Location.X + 8, _
                       Me.Location.Y + TableLayoutPanel2.Location.Y + TableLayoutPanel5.Location.Y + TableLayoutPanel30.Location.Y + + TableLayoutPanel42.Location.Y + PictureBox194.Location.Y + 31), _
                            New Point(0, 0), _
                            pic194.Size)


    End Sub

End Class
