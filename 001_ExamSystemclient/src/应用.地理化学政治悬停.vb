Partial Public Class 应用
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Enter handler follows the same rule. It assigns the resource whose name ends in 底, and
    ''' the matching Leave handler assigns the same name without 底. Each handler writes to its named
    ''' field rather than to sender, so adding another control to this Handles clause would still
    ''' change only this tile.
    ''' </summary>
    Private Sub PictureBox生物资知点Gksj_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox生物资知点Gksj.MouseEnter
        ' The 生物 tile is the only 生物 tile in this class, so its two resource names appear only in
        ' this pair. My.Resources members are strongly typed, so renaming a resource turns every
        ' line that still uses the old name into a compile error.
        Me.PictureBox生物资知点Gksj.Image = My.Resources.生物底
    End Sub

    ''' <summary>
    ''' Leave always assigns the plain resource. After the first hover, the tile therefore rests on
    ''' 生物 whatever image it showed before.
    ''' </summary>
    Private Sub PictureBox生物资知点Gksj_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox生物资知点Gksj.MouseLeave
        ' Setting Image makes the PictureBox repaint with the new picture. Nothing else on the
        ' form changes. The handler ignores sender and e, so it behaves the same whatever triggers
        ' the event.
        Me.PictureBox生物资知点Gksj.Image = My.Resources.生物
    End Sub

    ''' <summary>
    ''' All 12 地理 tiles share 地理底 and 地理, so replacing either resource changes every 地理 tile at
    ''' once. A single tile that should look different needs its own resource names in both of its
    ''' handlers.
    ''' </summary>
    Private Sub PictureBox地理资知点c1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点c1.MouseEnter
        ' The 12 地理 tiles use the suffixes c1 to c3, zkfx, zkcs, zksj, G1 to G3, Gkcs, Gkfx and
        ' Gksj. The 化学 and 政治 groups below repeat the same set, so counting pairs per subject
        ' quickly shows whether a tile has lost a handler.
        Me.PictureBox地理资知点c1.Image = My.Resources.地理底
    End Sub

    ''' <summary>
    ''' If Enter and Leave for a tile name different subjects, the tile ends up showing the wrong
    ''' picture after one hover. Keep the two handlers of a pair on the same subject.
    ''' </summary>
    Private Sub PictureBox地理资知点c1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点c1.MouseLeave
        ' MouseLeave for a control is raised only after its MouseEnter. The plain image therefore
        ' comes back each time the pointer leaves. A tile the pointer never reaches keeps whatever
        ' Image it had before any of these handlers ran.
        Me.PictureBox地理资知点c1.Image = My.Resources.地理
    End Sub

    ''' <summary>
    ''' Handles needs PictureBox地理资知点c2 to be a WithEvents field of this class. If a different
    ''' PictureBox is assigned to that field at run time, WithEvents moves both handlers to the new
    ''' control.
    ''' </summary>
    Private Sub PictureBox地理资知点c2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点c2.MouseEnter
        Me.PictureBox地理资知点c2.Image = My.Resources.地理底
    End Sub

    ''' <summary>
    ''' Deleting this Sub or its Handles clause still compiles. After the first hover, c2 would then
    ''' stay on 地理底, because nothing else in this class switches it back.
    ''' </summary>
    Private Sub PictureBox地理资知点c2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点c2.MouseLeave
        Me.PictureBox地理资知点c2.Image = My.Resources.地理
    End Sub

    ''' <summary>
    ''' The pairs share no state, and each handler touches only its own tile. Hovering one tile
    ''' never resets another, and the order in which tiles are entered or left does not matter.
    ''' </summary>
    Private Sub PictureBox地理资知点c3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点c3.MouseEnter
        Me.PictureBox地理资知点c3.Image = My.Resources.地理底
    End Sub

    Private Sub PictureBox地理资知点c3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点c3.MouseLeave
        Me.PictureBox地理资知点c3.Image = My.Resources.地理
    End Sub

    ''' <summary>
    ''' Only the subject part of a field name decides which resource pair its handlers assign. The
    ''' suffix plays no part, so zkfx gets the same two 地理 images as c1.
    ''' </summary>
    Private Sub PictureBox地理资知点zkfx_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点zkfx.MouseEnter
        Me.PictureBox地理资知点zkfx.Image = My.Resources.地理底
    End Sub

    Private Sub PictureBox地理资知点zkfx_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点zkfx.MouseLeave
        Me.PictureBox地理资知点zkfx.Image = My.Resources.地理
    End Sub

    Private Sub PictureBox地理资知点zkcs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点zkcs.MouseEnter
        Me.PictureBox地理资知点zkcs.Image = My.Resources.地理底
    End Sub

    Private Sub PictureBox地理资知点zkcs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点zkcs.MouseLeave
        Me.PictureBox地理资知点zkcs.Image = My.Resources.地理
    End Sub

    ''' <summary>
    ''' Mouse events reach these handlers on the thread that owns the form, so the Image assignment
    ''' needs no Invoke or other marshalling.
    ''' </summary>
    Private Sub PictureBox地理资知点zksj_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点zksj.MouseEnter
        Me.PictureBox地理资知点zksj.Image = My.Resources.地理底
    End Sub

    Private Sub PictureBox地理资知点zksj_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点zksj.MouseLeave
        Me.PictureBox地理资知点zksj.Image = My.Resources.地理
    End Sub

    ''' <summary>
    ''' The handler name says g1 while the field is G1. Only the Handles clause binds the event, so
    ''' the Sub name can differ from the field, and renaming a field means updating its Handles
    ''' clause and its Image line.
    ''' </summary>
    Private Sub PictureBox地理资知点g1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点G1.MouseEnter
        Me.PictureBox地理资知点G1.Image = My.Resources.地理底
    End Sub

    Private Sub PictureBox地理资知点g1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点G1.MouseLeave
        Me.PictureBox地理资知点G1.Image = My.Resources.地理
    End Sub

    ''' <summary>
    ''' Visual Basic treats PictureBox地理资知点g2 and PictureBox地理资知点G2 as the same identifier. The Sub
    ''' name can keep lower case, but a second field that differs only by case could not be declared
    ''' in this class.
    ''' </summary>
    Private Sub PictureBox地理资知点g2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点G2.MouseEnter
        Me.PictureBox地理资知点G2.Image = My.Resources.地理底
    End Sub

    Private Sub PictureBox地理资知点g2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点G2.MouseLeave
        Me.PictureBox地理资知点G2.Image = My.Resources.地理
    End Sub

    Private Sub PictureBox地理资知点g3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点G3.MouseEnter
        Me.PictureBox地理资知点G3.Image = My.Resources.地理底
    End Sub

    ''' <summary>
    ''' Only the mouse raises MouseEnter and MouseLeave. Reaching a tile with the keyboard does not
    ''' run these handlers. Neither does changing its Image from other code, so such a change lasts
    ''' until the next hover.
    ''' </summary>
    Private Sub PictureBox地理资知点g3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点G3.MouseLeave
        Me.PictureBox地理资知点G3.Image = My.Resources.地理
    End Sub

    Private Sub PictureBox地理资知点Gkcs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点Gkcs.MouseEnter
        Me.PictureBox地理资知点Gkcs.Image = My.Resources.地理底
    End Sub

    Private Sub PictureBox地理资知点Gkcs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点Gkcs.MouseLeave
        Me.PictureBox地理资知点Gkcs.Image = My.Resources.地理
    End Sub

    ''' <summary>
    ''' Gkfx and the other G-prefixed names are used as they stand. Each is its own field, distinct
    ''' from the zk-prefixed field with the same ending.
    ''' </summary>
    Private Sub PictureBox地理资知点Gkfx_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点Gkfx.MouseEnter
        Me.PictureBox地理资知点Gkfx.Image = My.Resources.地理底
    End Sub

    Private Sub PictureBox地理资知点Gkfx_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点Gkfx.MouseLeave
        Me.PictureBox地理资知点Gkfx.Image = My.Resources.地理
    End Sub

    ''' <summary>
    ''' 地理 Gksj and 生物 Gksj are separate fields whose names differ only in the subject part. If a
    ''' copied pair mixes them, a 地理 event would drive the 生物 tile, or the reverse.
    ''' </summary>
    Private Sub PictureBox地理资知点Gksj_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点Gksj.MouseEnter
        Me.PictureBox地理资知点Gksj.Image = My.Resources.地理底
    End Sub

    Private Sub PictureBox地理资知点Gksj_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点Gksj.MouseLeave
        ' With this pair, each 地理 tile alternates between exactly two bitmaps. Any third look set
        ' from elsewhere, such as a selected state, is replaced on the next hover by one of these
        ' two.
        Me.PictureBox地理资知点Gksj.Image = My.Resources.地理
    End Sub

    ''' <summary>
    ''' The handler name ends in c1 and the field is C1. With case-insensitive matching, both the
    ''' Handles clause and the Image line refer to the same 化学 tile.
    ''' </summary>
    Private Sub PictureBox化学资知点c1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点C1.MouseEnter
        ' 化学 uses the same twelve suffixes as 地理, but the case varies within the group. Here only
        ' c1 is written C1 in its field references, while c2 and c3 stay lower case. All spellings
        ' resolve to the same identifiers.
        Me.PictureBox化学资知点C1.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点c1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点C1.MouseLeave
        Me.PictureBox化学资知点C1.Image = My.Resources.化学
    End Sub

    Private Sub PictureBox化学资知点c2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点c2.MouseEnter
        Me.PictureBox化学资知点c2.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点c2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点c2.MouseLeave
        ' Both 化学 resources are drawn under each PictureBox's own SizeMode. If the 化学底 image has
        ' different dimensions from 化学, how much the tile's look shifts on hover depends on that
        ' setting.
        Me.PictureBox化学资知点c2.Image = My.Resources.化学
    End Sub

    Private Sub PictureBox化学资知点c3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点c3.MouseEnter
        Me.PictureBox化学资知点c3.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点c3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点c3.MouseLeave
        Me.PictureBox化学资知点c3.Image = My.Resources.化学
    End Sub

    Private Sub PictureBox化学资知点zkfx_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点zkfx.MouseEnter
        Me.PictureBox化学资知点zkfx.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点zkfx_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点zkfx.MouseLeave
        ' Leaving zkfx restores 化学 only on the zkfx tile. The other eleven 化学 tiles change only on
        ' their own Enter and Leave.
        Me.PictureBox化学资知点zkfx.Image = My.Resources.化学
    End Sub

    Private Sub PictureBox化学资知点zkcs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点zkcs.MouseEnter
        Me.PictureBox化学资知点zkcs.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点zkcs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点zkcs.MouseLeave
        Me.PictureBox化学资知点zkcs.Image = My.Resources.化学
    End Sub

    Private Sub PictureBox化学资知点zksj_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点zksj.MouseEnter
        Me.PictureBox化学资知点zksj.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点zksj_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点zksj.MouseLeave
        Me.PictureBox化学资知点zksj.Image = My.Resources.化学
    End Sub

    ''' <summary>
    ''' All 12 化学 tiles share 化学底 and 化学, so replacing either resource changes every 化学 tile.
    ''' </summary>
    Private Sub PictureBox化学资知点g1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点G1.MouseEnter
        Me.PictureBox化学资知点G1.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点g1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点G1.MouseLeave
        Me.PictureBox化学资知点G1.Image = My.Resources.化学
    End Sub

    Private Sub PictureBox化学资知点g2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点G2.MouseEnter
        Me.PictureBox化学资知点G2.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点g2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点G2.MouseLeave
        ' As in the 地理 group, the 化学 G-suffixed handlers use a lower-case g in the Sub name. A
        ' case-sensitive text search for the field can miss its handler, while a case-insensitive
        ' search finds both.
        Me.PictureBox化学资知点G2.Image = My.Resources.化学
    End Sub

    Private Sub PictureBox化学资知点g3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点G3.MouseEnter
        Me.PictureBox化学资知点G3.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点g3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点G3.MouseLeave
        Me.PictureBox化学资知点G3.Image = My.Resources.化学
    End Sub

    Private Sub PictureBox化学资知点Gkcs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点Gkcs.MouseEnter
        Me.PictureBox化学资知点Gkcs.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点Gkcs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点Gkcs.MouseLeave
        Me.PictureBox化学资知点Gkcs.Image = My.Resources.化学
    End Sub

    Private Sub PictureBox化学资知点Gkfx_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点Gkfx.MouseEnter
        Me.PictureBox化学资知点Gkfx.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点Gkfx_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点Gkfx.MouseLeave
        ' Every 化学 Enter assigns 化学底 and every 化学 Leave assigns 化学. A tile that keeps one of the
        ' two images after the pointer has gone points to a broken Handles clause, not to a shared
        ' setting.
        Me.PictureBox化学资知点Gkfx.Image = My.Resources.化学
    End Sub

    Private Sub PictureBox化学资知点Gksj_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点Gksj.MouseEnter
        Me.PictureBox化学资知点Gksj.Image = My.Resources.化学底
    End Sub

    Private Sub PictureBox化学资知点Gksj_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点Gksj.MouseLeave
        Me.PictureBox化学资知点Gksj.Image = My.Resources.化学
    End Sub

    ''' <summary>
    ''' All 12 政治 tiles share 政治底 and 政治, so replacing either resource changes every 政治 tile. The
    ''' handler names use lower case c1 to c3 while the fields use C1 to C3. Both names bind to the
    ''' same fields.
    ''' </summary>
    Private Sub PictureBox政治资知点c1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点C1.MouseEnter
        ' Unlike the 地理 and 化学 groups, 政治 writes C1 to C3 in every field reference. The Handles
        ' clause must name the field, not the Sub, so the case of the Sub name changes nothing.
        Me.PictureBox政治资知点C1.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点c1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点C1.MouseLeave
        Me.PictureBox政治资知点C1.Image = My.Resources.政治
    End Sub

    Private Sub PictureBox政治资知点c2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点C2.MouseEnter
        Me.PictureBox政治资知点C2.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点c2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点C2.MouseLeave
        Me.PictureBox政治资知点C2.Image = My.Resources.政治
    End Sub

    Private Sub PictureBox政治资知点c3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点C3.MouseEnter
        Me.PictureBox政治资知点C3.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点c3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点C3.MouseLeave
        Me.PictureBox政治资知点C3.Image = My.Resources.政治
    End Sub

    Private Sub PictureBox政治资知点zkfx_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点zkfx.MouseEnter
        ' The 政治 zk-prefixed fields are lower case throughout, as in the other two subjects, so
        ' all three groups spell these three names the same way.
        Me.PictureBox政治资知点zkfx.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点zkfx_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点zkfx.MouseLeave
        Me.PictureBox政治资知点zkfx.Image = My.Resources.政治
    End Sub

    Private Sub PictureBox政治资知点zkcs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点zkcs.MouseEnter
        Me.PictureBox政治资知点zkcs.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点zkcs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点zkcs.MouseLeave
        Me.PictureBox政治资知点zkcs.Image = My.Resources.政治
    End Sub

    Private Sub PictureBox政治资知点zksj_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点zksj.MouseEnter
        Me.PictureBox政治资知点zksj.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点zksj_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点zksj.MouseLeave
        Me.PictureBox政治资知点zksj.Image = My.Resources.政治
    End Sub

    ''' <summary>
    ''' The handler names use g1 to g3 for the G1 to G3 fields. As elsewhere in this class, only the
    ''' Handles clause matters for binding.
    ''' </summary>
    Private Sub PictureBox政治资知点g1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点G1.MouseEnter
        ' Like 化学 G1 and 地理 G1, this Sub is named g1 but binds to the G1 field. Renaming the Sub
        ' alone therefore leaves the binding unchanged.
        Me.PictureBox政治资知点G1.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点g1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点G1.MouseLeave
        Me.PictureBox政治资知点G1.Image = My.Resources.政治
    End Sub

    Private Sub PictureBox政治资知点g2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点G2.MouseEnter
        Me.PictureBox政治资知点G2.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点g2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点G2.MouseLeave
        Me.PictureBox政治资知点G2.Image = My.Resources.政治
    End Sub

    Private Sub PictureBox政治资知点g3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点G3.MouseEnter
        Me.PictureBox政治资知点G3.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点g3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点G3.MouseLeave
        ' 政治 G3 is the last tile of the G1 to G3 run. Its handlers differ from those of G1 and G2
        ' only in the field they name.
        Me.PictureBox政治资知点G3.Image = My.Resources.政治
    End Sub

    Private Sub PictureBox政治资知点Gkcs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点Gkcs.MouseEnter
        Me.PictureBox政治资知点Gkcs.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点Gkcs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点Gkcs.MouseLeave
        Me.PictureBox政治资知点Gkcs.Image = My.Resources.政治
    End Sub

    Private Sub PictureBox政治资知点Gkfx_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点Gkfx.MouseEnter
        ' If the 政治底 resource is missing at compile time, every 政治 Enter handler fails to build
        ' together, because all twelve reference the same member.
        Me.PictureBox政治资知点Gkfx.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点Gkfx_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点Gkfx.MouseLeave
        Me.PictureBox政治资知点Gkfx.Image = My.Resources.政治
    End Sub

    Private Sub PictureBox政治资知点Gksj_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点Gksj.MouseEnter
        ' Each subject group ends with its Gksj pair, so the last Enter and Leave of a group mark
        ' where its twelve pairs can be counted back from.
        Me.PictureBox政治资知点Gksj.Image = My.Resources.政治底
    End Sub

    Private Sub PictureBox政治资知点Gksj_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点Gksj.MouseLeave
        ' This final Leave restores 政治 on 政治 Gksj. With it, 37 tiles (one 生物 tile plus twelve each
        ' for 地理, 化学 and 政治) each have exactly one Enter handler and one Leave handler in this
        ' class.
        Me.PictureBox政治资知点Gksj.Image = My.Resources.政治
    End Sub

End Class
