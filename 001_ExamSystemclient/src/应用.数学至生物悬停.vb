Partial Class 应用
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every picture button on this form uses the same two handlers. MouseEnter shows the subject's
    ''' 底 image, and MouseLeave puts back the plain subject image. All buttons of one subject share
    ''' one pair of resources, so replacing 数学 or 数学底 changes every mathematics button at once.
    ''' </summary>
    Private Sub PictureBox数学资知点x5_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点x5.MouseEnter
        ' Assigning Image is enough to repaint the PictureBox, so no separate refresh call is
        ' needed.
        PictureBox数学资知点x5.Image = My.Resources.数学底
    End Sub

    ''' <summary>
    ''' Only this handler restores the plain image. Removing it, or its Handles clause, leaves the
    ''' button highlighted after the mouse has left. The picture set in the form layout should be
    ''' the same 数学 resource, or the button looks different before its first hover than after it.
    ''' </summary>
    Private Sub PictureBox数学资知点x5_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点x5.MouseLeave
        ' Leave does not look at what the box showed before Enter; it writes 数学 unconditionally.
        ' If other code gives this button a different picture while the pointer is over it, the
        ' next MouseLeave still replaces that picture with 数学.
        PictureBox数学资知点x5.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' A Handles clause needs the named control to be declared WithEvents in this class. Removing
    ''' or renaming a button on the form stops this clause from compiling until it is updated to
    ''' match.
    ''' </summary>
    Private Sub PictureBox数学资知点x6_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点x6.MouseEnter
        ' With only one control in the Handles clause, sender is the same PictureBox as the field
        ' named here, so writing through the field gives the same result as writing through
        ' sender.
        PictureBox数学资知点x6.Image = My.Resources.数学底
    End Sub

    ''' <summary>
    ''' Each handler writes a fixed resource instead of toggling. Worked case: Enter, Enter, Leave
    ''' leaves 数学 in the box, just as Enter, Leave does, so a repeated or extra event cannot put the
    ''' pair out of step.
    ''' </summary>
    Private Sub PictureBox数学资知点x6_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点x6.MouseLeave
        PictureBox数学资知点x6.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' The c buttons repeat the x bodies exactly. Copying a pair for a new button means changing
    ''' the control name in both Handles clauses and both bodies; a copy with one stale name still
    ''' compiles and drives the old button instead.
    ''' </summary>
    Private Sub PictureBox数学资知点c1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点c1.MouseEnter
        PictureBox数学资知点c1.Image = My.Resources.数学底
    End Sub

    ''' <summary>
    ''' MouseEnter and MouseLeave are raised on the thread that owns the form while it processes
    ''' window messages, so the Image property can be set here directly without Invoke.
    ''' </summary>
    Private Sub PictureBox数学资知点c1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点c1.MouseLeave
        PictureBox数学资知点c1.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' Worked case: moving the pointer straight from c1 to c2 raises c1's MouseLeave and c2's
    ''' MouseEnter. Whichever of the two runs first, c1 ends on 数学 and c2 on 数学底, since neither
    ''' handler reads or writes the other button.
    ''' </summary>
    Private Sub PictureBox数学资知点c2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点c2.MouseEnter
        PictureBox数学资知点c2.Image = My.Resources.数学底
    End Sub

    ''' <summary>
    ''' Leave follows this box's own bounds, so moving onto a neighbouring control raises this
    ''' handler even when the two boxes touch edge to edge.
    ''' </summary>
    Private Sub PictureBox数学资知点c2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点c2.MouseLeave
        PictureBox数学资知点c2.Image = My.Resources.数学
    End Sub

    Private Sub PictureBox数学资知点c3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点c3.MouseEnter
        ' My.Resources.数学底 is a generated, strongly typed property, so its name is checked when
        ' the project compiles; renaming or deleting that resource breaks every handler that names
        ' it, rather than failing only when a button is hovered.
        PictureBox数学资知点c3.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点c3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点c3.MouseLeave
        PictureBox数学资知点c3.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' The zk and Gk buttons follow the same Enter/Leave rule as the level buttons. Only the
    ''' control name differs, so the image pair is chosen by subject, not by section.
    ''' </summary>
    Private Sub PictureBox数学资知点zkfx_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点zkfx.MouseEnter
        ' Every subject in this file has the same three zk buttons, fx, cs and sj, each with its
        ' own handler pair; none of them shares a handler with the x, c or G buttons.
        PictureBox数学资知点zkfx.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点zkfx_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点zkfx.MouseLeave
        PictureBox数学资知点zkfx.Image = My.Resources.数学
    End Sub

    Private Sub PictureBox数学资知点zkcs_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点zkcs.MouseEnter
        ' Private access is enough for Handles, because the wiring is done inside the class
        ' itself; nothing outside 应用 has to call these methods for the hover effect to work.
        PictureBox数学资知点zkcs.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点zkcs_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点zkcs.MouseLeave
        PictureBox数学资知点zkcs.Image = My.Resources.数学
    End Sub

    Private Sub PictureBox数学资知点zksj_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点zksj.MouseEnter
        ' A handler's position in the file has no effect on when it runs. Only the event of the
        ' control named in Handles decides that, so these pairs can be reordered or regrouped
        ' without changing behaviour.
        PictureBox数学资知点zksj.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点zksj_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点zksj.MouseLeave
        PictureBox数学资知点zksj.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' The method name says g1 while the control is G1. Visual Basic names are case-insensitive, so
    ''' both spell the same identifier. Only the Handles clause decides which control's event runs
    ''' this method; the method name plays no part in the wiring.
    ''' </summary>
    Private Sub PictureBox数学资知点g1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点G1.MouseEnter
        ' The parameters (Object, EventArgs) match the EventHandler delegate that MouseEnter and
        ' MouseLeave use; changing e to a more specific type such as MouseEventArgs would stop the
        ' Handles clause from binding.
        PictureBox数学资知点G1.Image = My.Resources.数学底
    End Sub

    ''' <summary>
    ''' This handler must name the same control as its MouseEnter partner. A mismatch leaves one
    ''' button stuck on 数学底 and resets a different one.
    ''' </summary>
    Private Sub PictureBox数学资知点g1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点G1.MouseLeave
        PictureBox数学资知点G1.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' None of these handlers reacts to clicks. Within this file a button's picture changes only
    ''' when the pointer enters or leaves it, so pressing and releasing under a still pointer leaves
    ''' 数学底 showing.
    ''' </summary>
    Private Sub PictureBox数学资知点g2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点G2.MouseEnter
        PictureBox数学资知点G2.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点g2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点G2.MouseLeave
        PictureBox数学资知点G2.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' G1 to G3 form a separate group after the x and c buttons. Each button is wired by its own
    ''' name, so adding another G button needs two more handlers written the same way.
    ''' </summary>
    Private Sub PictureBox数学资知点g3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点G3.MouseEnter
        PictureBox数学资知点G3.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点g3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点G3.MouseLeave
        PictureBox数学资知点G3.Image = My.Resources.数学
    End Sub

    Private Sub PictureBox数学资知点Gkcs_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点Gkcs.MouseEnter
        PictureBox数学资知点Gkcs.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点Gkcs_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点Gkcs.MouseLeave
        PictureBox数学资知点Gkcs.Image = My.Resources.数学
    End Sub

    Private Sub PictureBox数学资知点Gkfx_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点Gkfx.MouseEnter
        PictureBox数学资知点Gkfx.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点Gkfx_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点Gkfx.MouseLeave
        PictureBox数学资知点Gkfx.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' Last mathematics button. Mathematics has fourteen buttons here, x5 and x6, c1 to c3, three
    ''' zk, G1 to G3 and three Gk, each with exactly one Enter and one Leave handler.
    ''' </summary>
    Private Sub PictureBox数学资知点Gksj_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox数学资知点Gksj.MouseEnter
        PictureBox数学资知点Gksj.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点Gksj_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox数学资知点Gksj.MouseLeave
        PictureBox数学资知点Gksj.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' English buttons switch between 英语 and 英语底. Using another subject's resource in any one of
    ''' these handlers makes that button show the other subject's picture while hovered or after
    ''' leaving.
    ''' </summary>
    Private Sub PictureBox英语资知点x3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点x3.MouseEnter
        PictureBox英语资知点x3.Image = My.Resources.英语底
    End Sub

    ''' <summary>
    ''' The Leave image must be the plain 英语 resource that the button shows when idle, so entering
    ''' and leaving returns it to where it started.
    ''' </summary>
    Private Sub PictureBox英语资知点x3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点x3.MouseLeave
        PictureBox英语资知点x3.Image = My.Resources.英语
    End Sub

    ''' <summary>
    ''' The English x group starts at x3, so it has four x buttons, x3 to x6, against two in
    ''' mathematics; the extra buttons simply add two more handler pairs of the same form.
    ''' </summary>
    Private Sub PictureBox英语资知点x4_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点x4.MouseEnter
        PictureBox英语资知点x4.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点x4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点x4.MouseLeave
        PictureBox英语资知点x4.Image = My.Resources.英语
    End Sub


    Private Sub PictureBox英语资知点x5_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点x5.MouseEnter
        PictureBox英语资知点x5.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点x5_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点x5.MouseLeave
        PictureBox英语资知点x5.Image = My.Resources.英语
    End Sub

    ''' <summary>
    ''' A disabled PictureBox gets no mouse input, so while x6 is disabled neither of its handlers
    ''' runs and it keeps whichever image it had.
    ''' </summary>
    Private Sub PictureBox英语资知点x6_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点x6.MouseEnter
        PictureBox英语资知点x6.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点x6_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点x6.MouseLeave
        PictureBox英语资知点x6.Image = My.Resources.英语
    End Sub

    ''' <summary>
    ''' The English c handlers match the mathematics c handlers line for line except for the
    ''' resource pair; 英语底 and 英语 are the only parts that differ between the two groups.
    ''' </summary>
    Private Sub PictureBox英语资知点c1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点c1.MouseEnter
        PictureBox英语资知点c1.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点c1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点c1.MouseLeave
        PictureBox英语资知点c1.Image = My.Resources.英语
    End Sub

    Private Sub PictureBox英语资知点c2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点c2.MouseEnter
        PictureBox英语资知点c2.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点c2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点c2.MouseLeave
        PictureBox英语资知点c2.Image = My.Resources.英语
    End Sub

    Private Sub PictureBox英语资知点c3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点c3.MouseEnter
        PictureBox英语资知点c3.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点c3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点c3.MouseLeave
        PictureBox英语资知点c3.Image = My.Resources.英语
    End Sub


    Private Sub PictureBox英语资知点zkfx_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点zkfx.MouseEnter
        PictureBox英语资知点zkfx.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点zkfx_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点zkfx.MouseLeave
        PictureBox英语资知点zkfx.Image = My.Resources.英语
    End Sub

    Private Sub PictureBox英语资知点zkcs_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点zkcs.MouseEnter
        PictureBox英语资知点zkcs.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点zkcs_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点zkcs.MouseLeave
        PictureBox英语资知点zkcs.Image = My.Resources.英语
    End Sub


    ''' <summary>
    ''' Worked case: sweeping the pointer across zkfx, zkcs and zksj and then away raises one Enter
    ''' and one Leave per button. All three end on 英语, and none is left on 英语底.
    ''' </summary>
    Private Sub PictureBox英语资知点zksj_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点zksj.MouseEnter
        PictureBox英语资知点zksj.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点zksj_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点zksj.MouseLeave
        PictureBox英语资知点zksj.Image = My.Resources.英语
    End Sub

    ''' <summary>
    ''' Handles attaches to whatever object the WithEvents field holds. If the field were given a
    ''' new PictureBox at run time, both handlers would follow it, and the old box would no longer
    ''' change on hover.
    ''' </summary>
    Private Sub PictureBox英语资知点g1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点G1.MouseEnter
        PictureBox英语资知点G1.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点g1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点G1.MouseLeave
        PictureBox英语资知点G1.Image = My.Resources.英语
    End Sub


    Private Sub PictureBox英语资知点g2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点G2.MouseEnter
        PictureBox英语资知点G2.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点g2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点G2.MouseLeave
        PictureBox英语资知点G2.Image = My.Resources.英语
    End Sub

    Private Sub PictureBox英语资知点g3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点G3.MouseEnter
        PictureBox英语资知点G3.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点g3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点G3.MouseLeave
        PictureBox英语资知点G3.Image = My.Resources.英语
    End Sub

    ''' <summary>
    ''' The form keeps no hover flag of its own. The box's Image property is the only record of
    ''' whether it is currently highlighted, and each event simply overwrites it.
    ''' </summary>
    Private Sub PictureBox英语资知点Gkcs_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点Gkcs.MouseEnter
        PictureBox英语资知点Gkcs.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点Gkcs_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点Gkcs.MouseLeave
        PictureBox英语资知点Gkcs.Image = My.Resources.英语
    End Sub

    Private Sub PictureBox英语资知点Gkfx_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点Gkfx.MouseEnter
        PictureBox英语资知点Gkfx.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点Gkfx_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点Gkfx.MouseLeave
        PictureBox英语资知点Gkfx.Image = My.Resources.英语
    End Sub


    ''' <summary>
    ''' Last English button. English has sixteen buttons here: x3 to x6, c1 to c3, three zk, G1 to
    ''' G3 and three Gk, each with one Enter and one Leave handler.
    ''' </summary>
    Private Sub PictureBox英语资知点Gksj_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox英语资知点Gksj.MouseEnter
        PictureBox英语资知点Gksj.Image = My.Resources.英语底
    End Sub

    Private Sub PictureBox英语资知点Gksj_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox英语资知点Gksj.MouseLeave
        PictureBox英语资知点Gksj.Image = My.Resources.英语
    End Sub



    ''' <summary>
    ''' X4 and X5 are capitalised here while x6 below is not. Because names ignore case, each
    ''' Handles clause still refers to a single control per name. Two controls differing only in
    ''' case cannot coexist in one class.
    ''' </summary>
    Private Sub PictureBox物理资知点x4_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点X4.MouseEnter
        PictureBox物理资知点X4.Image = My.Resources.物理底
    End Sub

    ''' <summary>
    ''' Each physics handler pairs 物理底 on enter with 物理 on leave. Keep the two resources the same
    ''' size, or the picture will shift or rescale while hovered, depending on the box's SizeMode.
    ''' </summary>
    Private Sub PictureBox物理资知点x4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点X4.MouseLeave
        PictureBox物理资知点X4.Image = My.Resources.物理
    End Sub

    ''' <summary>
    ''' The physics x group starts at X4, giving three x buttons, X4, X5 and x6, which use the same
    ''' enter-then-leave pairing as the other subjects.
    ''' </summary>
    Private Sub PictureBox物理资知点x5_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点X5.MouseEnter
        PictureBox物理资知点X5.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点x5_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点X5.MouseLeave
        PictureBox物理资知点X5.Image = My.Resources.物理
    End Sub

    ''' <summary>
    ''' The resource names in the body are the only thing that ties this button to physics. The
    ''' control's own name is never read at run time.
    ''' </summary>
    Private Sub PictureBox物理资知点x6_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点x6.MouseEnter
        PictureBox物理资知点x6.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点x6_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点x6.MouseLeave
        PictureBox物理资知点x6.Image = My.Resources.物理
    End Sub

    Private Sub PictureBox物理资知点c1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点c1.MouseEnter
        PictureBox物理资知点c1.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点c1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点c1.MouseLeave
        PictureBox物理资知点c1.Image = My.Resources.物理
    End Sub

    Private Sub PictureBox物理资知点c2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点c2.MouseEnter
        PictureBox物理资知点c2.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点c2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点c2.MouseLeave
        PictureBox物理资知点c2.Image = My.Resources.物理
    End Sub

    ''' <summary>
    ''' MouseEnter is raised once when the pointer crosses into the box, not on every movement
    ''' inside it, so this assignment runs once per visit.
    ''' </summary>
    Private Sub PictureBox物理资知点c3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点c3.MouseEnter
        PictureBox物理资知点c3.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点c3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点c3.MouseLeave
        PictureBox物理资知点c3.Image = My.Resources.物理
    End Sub


    Private Sub PictureBox物理资知点zkfx_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点zkfx.MouseEnter
        PictureBox物理资知点zkfx.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点zkfx_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点zkfx.MouseLeave
        PictureBox物理资知点zkfx.Image = My.Resources.物理
    End Sub

    Private Sub PictureBox物理资知点zkcs_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点zkcs.MouseEnter
        PictureBox物理资知点zkcs.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点zkcs_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点zkcs.MouseLeave
        PictureBox物理资知点zkcs.Image = My.Resources.物理
    End Sub

    ''' <summary>
    ''' Swapping 物理底 and 物理 between these two bodies would invert the effect: after its first visit
    ''' the button would show the highlight while idle and the plain picture while hovered.
    ''' </summary>
    Private Sub PictureBox物理资知点zksj_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点zksj.MouseEnter
        PictureBox物理资知点zksj.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点zksj_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点zksj.MouseLeave
        PictureBox物理资知点zksj.Image = My.Resources.物理
    End Sub

    Private Sub PictureBox物理资知点g1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点G1.MouseEnter
        PictureBox物理资知点G1.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点g1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点G1.MouseLeave
        PictureBox物理资知点G1.Image = My.Resources.物理
    End Sub

    Private Sub PictureBox物理资知点g2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点G2.MouseEnter
        PictureBox物理资知点G2.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点g2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点G2.MouseLeave
        PictureBox物理资知点G2.Image = My.Resources.物理
    End Sub

    Private Sub PictureBox物理资知点g3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点G3.MouseEnter
        PictureBox物理资知点G3.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点g3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点G3.MouseLeave
        PictureBox物理资知点G3.Image = My.Resources.物理
    End Sub

    ''' <summary>
    ''' To take the hover effect off one button, remove both of its handlers together. Removing only
    ''' the Enter handler leaves Leave rewriting the plain picture each time, which changes nothing
    ''' on screen.
    ''' </summary>
    Private Sub PictureBox物理资知点Gkcs_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点Gkcs.MouseEnter
        PictureBox物理资知点Gkcs.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点Gkcs_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点Gkcs.MouseLeave
        PictureBox物理资知点Gkcs.Image = My.Resources.物理
    End Sub

    Private Sub PictureBox物理资知点Gkfx_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点Gkfx.MouseEnter
        PictureBox物理资知点Gkfx.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点Gkfx_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点Gkfx.MouseLeave
        PictureBox物理资知点Gkfx.Image = My.Resources.物理
    End Sub


    ''' <summary>
    ''' Last physics button. Physics has fifteen buttons here: X4, X5, x6, c1 to c3, three zk, G1 to
    ''' G3 and three Gk, each with its Enter and Leave pair.
    ''' </summary>
    Private Sub PictureBox物理资知点Gksj_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox物理资知点Gksj.MouseEnter
        PictureBox物理资知点Gksj.Image = My.Resources.物理底
    End Sub

    Private Sub PictureBox物理资知点Gksj_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox物理资知点Gksj.MouseLeave
        PictureBox物理资知点Gksj.Image = My.Resources.物理
    End Sub


    ''' <summary>
    ''' History buttons follow the same rule with 历史底 and 历史. The X5 and X6 controls are matched
    ''' case-insensitively against the x5 and x6 in the method names.
    ''' </summary>
    Private Sub PictureBox历史资知点x5_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点X5.MouseEnter
        PictureBox历史资知点X5.Image = My.Resources.历史底
    End Sub

    ''' <summary>
    ''' Restores the idle history image. Without it the 底 image would stay after the pointer moves
    ''' away, because nothing else resets it.
    ''' </summary>
    Private Sub PictureBox历史资知点x5_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点X5.MouseLeave
        PictureBox历史资知点X5.Image = My.Resources.历史
    End Sub

    ''' <summary>
    ''' History has the same set of buttons as mathematics, from x5 and x6 through Gksj, so a change
    ''' to one of those two subjects can be mirrored pair for pair in the other.
    ''' </summary>
    Private Sub PictureBox历史资知点x6_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点X6.MouseEnter
        PictureBox历史资知点X6.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点x6_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点X6.MouseLeave
        PictureBox历史资知点X6.Image = My.Resources.历史
    End Sub

    Private Sub PictureBox历史资知点c1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点c1.MouseEnter
        PictureBox历史资知点c1.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点c1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点c1.MouseLeave
        PictureBox历史资知点c1.Image = My.Resources.历史
    End Sub

    Private Sub PictureBox历史资知点c2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点c2.MouseEnter
        PictureBox历史资知点c2.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点c2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点c2.MouseLeave
        PictureBox历史资知点c2.Image = My.Resources.历史
    End Sub

    Private Sub PictureBox历史资知点c3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点c3.MouseEnter
        PictureBox历史资知点c3.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点c3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点c3.MouseLeave
        PictureBox历史资知点c3.Image = My.Resources.历史
    End Sub

    ''' <summary>
    ''' Because each method names its box directly, nothing here casts sender. A single handler
    ''' shared by several boxes would need that cast, since one field name could no longer say which
    ''' box to change.
    ''' </summary>
    Private Sub PictureBox历史资知点zkfx_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点zkfx.MouseEnter
        PictureBox历史资知点zkfx.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点zkfx_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点zkfx.MouseLeave
        PictureBox历史资知点zkfx.Image = My.Resources.历史
    End Sub

    Private Sub PictureBox历史资知点zkcs_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点zkcs.MouseEnter
        PictureBox历史资知点zkcs.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点zkcs_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点zkcs.MouseLeave
        PictureBox历史资知点zkcs.Image = My.Resources.历史
    End Sub


    Private Sub PictureBox历史资知点zksj_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点zksj.MouseEnter
        PictureBox历史资知点zksj.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点zksj_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点zksj.MouseLeave
        PictureBox历史资知点zksj.Image = My.Resources.历史
    End Sub

    Private Sub PictureBox历史资知点g1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点G1.MouseEnter
        PictureBox历史资知点G1.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点g1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点G1.MouseLeave
        PictureBox历史资知点G1.Image = My.Resources.历史
    End Sub

    ''' <summary>
    ''' Moving within the box raises MouseMove, which no handler in this file uses, so the picture
    ''' stays steady while the pointer moves around inside it.
    ''' </summary>
    Private Sub PictureBox历史资知点g2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点G2.MouseEnter
        PictureBox历史资知点G2.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点g2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点G2.MouseLeave
        PictureBox历史资知点G2.Image = My.Resources.历史
    End Sub

    Private Sub PictureBox历史资知点g3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点G3.MouseEnter
        PictureBox历史资知点G3.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点g3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点G3.MouseLeave
        PictureBox历史资知点G3.Image = My.Resources.历史
    End Sub


    Private Sub PictureBox历史资知点Gkcs_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点Gkcs.MouseEnter
        PictureBox历史资知点Gkcs.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点Gkcs_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点Gkcs.MouseLeave
        PictureBox历史资知点Gkcs.Image = My.Resources.历史
    End Sub

    Private Sub PictureBox历史资知点Gkfx_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点Gkfx.MouseEnter
        PictureBox历史资知点Gkfx.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点Gkfx_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点Gkfx.MouseLeave
        PictureBox历史资知点Gkfx.Image = My.Resources.历史
    End Sub


    ''' <summary>
    ''' Last history button. History ends with Gksj, just as mathematics does, giving fourteen
    ''' buttons and twenty-eight handlers in all.
    ''' </summary>
    Private Sub PictureBox历史资知点Gksj_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox历史资知点Gksj.MouseEnter
        PictureBox历史资知点Gksj.Image = My.Resources.历史底
    End Sub

    Private Sub PictureBox历史资知点Gksj_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox历史资知点Gksj.MouseLeave
        PictureBox历史资知点Gksj.Image = My.Resources.历史
    End Sub


    ''' <summary>
    ''' Biology buttons use 生物底 and 生物. Each one still needs its own Enter and Leave pair, since
    ''' every handler here serves exactly one control.
    ''' </summary>
    Private Sub PictureBox生物资知点c1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox生物资知点c1.MouseEnter
        PictureBox生物资知点c1.Image = My.Resources.生物底
    End Sub

    Private Sub PictureBox生物资知点c1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox生物资知点c1.MouseLeave
        PictureBox生物资知点c1.Image = My.Resources.生物
    End Sub

    ''' <summary>
    ''' Biology's buttons start at c1: c1 to c3, three zk, G1 to G3, Gkcs and Gkfx, eleven in all,
    ''' each driven by its own Enter and Leave pair.
    ''' </summary>
    Private Sub PictureBox生物资知点c2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox生物资知点c2.MouseEnter
        PictureBox生物资知点c2.Image = My.Resources.生物底
    End Sub

    Private Sub PictureBox生物资知点c2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox生物资知点c2.MouseLeave
        PictureBox生物资知点c2.Image = My.Resources.生物
    End Sub

    Private Sub PictureBox生物资知点c3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox生物资知点c3.MouseEnter
        PictureBox生物资知点c3.Image = My.Resources.生物底
    End Sub

    Private Sub PictureBox生物资知点c3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox生物资知点c3.MouseLeave
        PictureBox生物资知点c3.Image = My.Resources.生物
    End Sub

    ''' <summary>
    ''' The biology zk handlers use the same fx, cs and sj set as every other subject here, so all
    ''' five subjects have the three zk buttons.
    ''' </summary>
    Private Sub PictureBox生物资知点zkfx_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox生物资知点zkfx.MouseEnter
        PictureBox生物资知点zkfx.Image = My.Resources.生物底
    End Sub

    Private Sub PictureBox生物资知点zkfx_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox生物资知点zkfx.MouseLeave
        PictureBox生物资知点zkfx.Image = My.Resources.生物
    End Sub

    Private Sub PictureBox生物资知点zkcs_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox生物资知点zkcs.MouseEnter
        PictureBox生物资知点zkcs.Image = My.Resources.生物底
    End Sub

    Private Sub PictureBox生物资知点zkcs_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox生物资知点zkcs.MouseLeave
        PictureBox生物资知点zkcs.Image = My.Resources.生物
    End Sub

    Private Sub PictureBox生物资知点zksj_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox生物资知点zksj.MouseEnter
        PictureBox生物资知点zksj.Image = My.Resources.生物底
    End Sub

    Private Sub PictureBox生物资知点zksj_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox生物资知点zksj.MouseLeave
        PictureBox生物资知点zksj.Image = My.Resources.生物
    End Sub

    Private Sub PictureBox生物资知点g1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox生物资知点G1.MouseEnter
        PictureBox生物资知点G1.Image = My.Resources.生物底
    End Sub

    Private Sub PictureBox生物资知点g1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox生物资知点G1.MouseLeave
        PictureBox生物资知点G1.Image = My.Resources.生物
    End Sub

    Private Sub PictureBox生物资知点g2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox生物资知点G2.MouseEnter
        PictureBox生物资知点G2.Image = My.Resources.生物底
    End Sub

    Private Sub PictureBox生物资知点g2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox生物资知点G2.MouseLeave
        PictureBox生物资知点G2.Image = My.Resources.生物
    End Sub

    Private Sub PictureBox生物资知点g3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox生物资知点G3.MouseEnter
        PictureBox生物资知点G3.Image = My.Resources.生物底
    End Sub

    Private Sub PictureBox生物资知点g3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox生物资知点G3.MouseLeave
        PictureBox生物资知点G3.Image = My.Resources.生物
    End Sub

    ''' <summary>
    ''' This Gkcs pair does not depend on the Gkfx pair below. Either pair can be edited or removed
    ''' without affecting the other button.
    ''' </summary>
    Private Sub PictureBox生物资知点Gkcs_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox生物资知点Gkcs.MouseEnter
        PictureBox生物资知点Gkcs.Image = My.Resources.生物底
    End Sub

    Private Sub PictureBox生物资知点Gkcs_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox生物资知点Gkcs.MouseLeave
        PictureBox生物资知点Gkcs.Image = My.Resources.生物
    End Sub

    ''' <summary>
    ''' Like every other handler, this one swaps only its own button's image. Hovering one button
    ''' never changes any other button on the form.
    ''' </summary>
    Private Sub PictureBox生物资知点Gkfx_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox生物资知点Gkfx.MouseEnter
        PictureBox生物资知点Gkfx.Image = My.Resources.生物底
    End Sub

    Private Sub PictureBox生物资知点Gkfx_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox生物资知点Gkfx.MouseLeave
        ' Leave writes 生物 whether or not Enter ran first, so a Leave with no Enter before it
        ' simply assigns the plain picture again.
        PictureBox生物资知点Gkfx.Image = My.Resources.生物
    End Sub

End Class
