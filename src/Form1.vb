''' <summary>
''' Computes a per-machine target safe working load for a lift shared by two machines, either from
''' one even load plus attachments or from two separate machine loads. Load hides every input and
''' result control, so nothing shows until Even or uneven is checked; those handlers reveal their
''' own inputs and blank the other mode's. Button1 validates the inputs, computes the target, pauses
''' through sleeptimer, shows the results and swaps itself for Button2. Button2 clears all fields
''' and returns the form to its starting state. All handlers toggle the visibility of the same
''' controls, so a control shown on one path has to be hidden on the others.
''' </summary>
Public Class Form1

    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "COP008 Tandem Lift Calculator - v" & My.Application.Info.Version.ToString & "  -  " & My.Application.Info.Copyright
        ' Only the mode choices stay visible at start-up; the CheckedChanged handlers reveal the
        ' inputs for the chosen mode.
        Label4.Text = ""
        Button2.Visible = False
        Label9.Visible = False
        loadkg.Visible = False
        attach.Visible = False
        load1.Visible = False
        load2.Visible = False
        swl1.Visible = False
        swl2.Visible = False
        Label1.Visible = False
        Label2.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label10.Visible = False
        total.Visible = False
        total2.Visible = False
        Target.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
    End Sub

    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Even.Checked = True Then
            If loadkg.Text = "" Then
                MsgBox("Please enter a load to be lifted", MsgBoxStyle.Information)
            ElseIf attach.Text = "" Then
                MsgBox("Please enter an attachment weight", MsgBoxStyle.Information)
            Else
                ' The 40t limit is checked against the load alone, not the attachment, so a load
                ' of 39 with an attachment of 5 passes with a total of 44.
                If Val(loadkg.Text) >= 40 Then
                    MsgBox("Please enter a load less than 40t", MsgBoxStyle.Information)
                ElseIf Val(loadkg.Text) < 40 Then
                    Dim totalLoad As Decimal
                    Dim halfLoad As Decimal
                    Dim quarterLoad As Decimal
                    ' The target is three quarters of the total: load 10 and attachment 2 give a
                    ' total of 12, a half of 6 and a quarter of 3, so each machine's target is 6 +
                    ' 3 = 9t.
                    totalLoad = Math.Round(Val(loadkg.Text) + Val(attach.Text), 2)
                    halfLoad = (Val(totalLoad) / 2)
                    quarterLoad = (Val(halfLoad) / 2)
                    ' The displayed total recomputes the same rounded sum as totalLoad.
                    total.Text = "Total Load = " & Math.Round(Val(loadkg.Text) + Val(attach.Text), 2) & "t"
                    swl1.Text = Math.Round(Val(halfLoad) + Val(quarterLoad), 2) & "t"
                    ' Both machines get the same target in this mode.
                    swl2.Text = swl1.Text
                    ' The results are only made visible after the half-second pause.
                    Call sleeptimer()
                    swl1.Visible = True
                    swl1.ForeColor = Color.Blue
                    swl2.Visible = True
                    swl2.ForeColor = Color.Blue
                    Label5.Visible = True
                    Label5.ForeColor = Color.Blue
                    Label6.Visible = True
                    Label6.ForeColor = Color.Blue
                    total.Visible = True
                    Label10.ForeColor = Color.Red
                    ' swl1.Text already ends in "t", so the message reads like "... of 9t as the
                    ' Total Load ...".
                    Label10.Text = "Please enter the Target S.W.L. of " & swl1.Text & " as the Total Load to be lifted on the GKD Planning Tool"
                    Label10.Visible = True
                End If
                ' These lines run even when the 40t message was shown, so after a rejected entry
                ' the user has to press Button2 to start again.
                Button1.Visible = False
                Button2.Visible = True
            End If
        ElseIf uneven.Checked = True Then
            If load1.Text = "" Then
                MsgBox("Please enter a load for Machine A", MsgBoxStyle.Information)
            ElseIf load2.Text = "" Then
                MsgBox("Please enter a load for Machine B", MsgBoxStyle.Information)
            Else
                Dim weight1 As Decimal
                Dim weight2 As Decimal
                Dim halfHeavierLoad As Decimal
                Dim sidetotal As Decimal
                ' As in the Even branch, Val reads only the leading number, so text that is not a
                ' number counts as 0.
                weight1 = Val(load1.Text)
                weight2 = Val(load2.Text)
                ' In this mode the 40t limit applies to the sum of both machine loads.
                sidetotal = Math.Round(Val(load1.Text) + Val(load2.Text), 2)
                If sidetotal >= 40 Then
                    MsgBox("Please enter a load less than 40t", MsgBoxStyle.Information)
                ElseIf Not sidetotal >= 40 Then
                    ' The target is the heavier load plus half of it, given to both machines: A =
                    ' 8 and B = 6 give a total of 14 and a target of 8 + 4 = 12t. Equal loads take
                    ' this branch, which gives the same result either way.
                    If weight1 >= weight2 Then
                        ' The half is rounded to two places before being added, and the sum is
                        ' rounded again.
                        halfHeavierLoad = Math.Round(Val(weight1) / 2, 2)
                        total2.Text = "Total Load = " & Math.Round(Val(load1.Text) + Val(load2.Text), 2) & "t"
                        Target.Text = "As per COP008, Issue 6 (August 2015), section 1.6, the target S.W.L. per machine = " & Math.Round(Val(weight1) + Val(halfHeavierLoad), 2) & "t"
                        swl1.Text = Math.Round(Val(weight1) + Val(halfHeavierLoad), 2) & "t"
                        swl2.Text = swl1.Text
                    ElseIf weight2 > weight1 Then
                        halfHeavierLoad = Math.Round(Val(weight2) / 2, 2)
                        total2.Text = "Total Load = " & Math.Round(Val(load1.Text) + Val(load2.Text), 2) & "t"
                        Target.Text = "As per COP008, Issue 6 (August 2015), section 1.6, the target S.W.L. per machine = " & Math.Round(Val(weight2) + Val(halfHeavierLoad), 2) & "t"
                        swl1.Text = Math.Round(Val(weight2) + Val(halfHeavierLoad), 2) & "t"
                        swl2.Text = swl1.Text
                    End If
                    Call sleeptimer()
                    swl1.Visible = True
                    swl1.ForeColor = Color.DarkOrange
                    swl2.Visible = True
                    swl2.ForeColor = Color.DarkOrange
                    Label5.Visible = True
                    Label5.ForeColor = Color.DarkOrange
                    Label6.Visible = True
                    Label6.ForeColor = Color.DarkOrange
                    total2.Visible = True
                    Target.Visible = True
                    Label10.ForeColor = Color.Red
                    Label10.Text = "Please enter the Target S.W.L. of " & swl1.Text & " as the Total Load to be lifted on the GKD Planning Tool"
                    Label10.Visible = True
                End If
                ' As in the Even branch, the buttons swap even when the over-limit message was
                ' shown.
                Button1.Visible = False
                Button2.Visible = True
            End If
        Else
            ' Reached when neither mode is checked, for example straight after start-up or after
            ' Button2.
            MsgBox("Please select whether the load to be lifted is Even or Uneven.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Unchecking both modes fires their CheckedChanged handlers, whose Else branches turn the mode
    ''' captions back to black. Target.Text is not reset here; the Even handler restores its default
    ''' text.
    ''' </summary>
    Public Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Even.Checked = False
        uneven.Checked = False
        loadkg.Visible = False
        attach.Visible = False
        load1.Visible = False
        load2.Visible = False
        Label1.Visible = False
        Label2.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label10.Visible = False
        total.Visible = False
        total2.Visible = False
        Target.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        loadkg.Text = ""
        attach.Text = ""
        load1.Text = ""
        load2.Text = ""
        total.Text = ""
        total2.Text = ""
        swl1.Text = ""
        swl2.Text = ""
        swl1.Visible = False
        swl2.Visible = False
        Label4.Text = ""
        Label9.Visible = False
        Button2.Visible = False
        Button1.Visible = True
    End Sub

    ''' <summary>
    ''' Choosing Even clears the inputs and results of both modes and hides the uneven-only
    ''' controls, so values from an earlier calculation cannot carry over. It also restores
    ''' Target.Text, which the uneven calculation overwrites.
    ''' </summary>
    Public Sub Even_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Even.CheckedChanged
        If Even.Checked = True Then
            Label4.ForeColor = Color.Blue
            Label4.Text = "Please enter the Total Load to be lifted and the weight of all attachments (including Quick Hitch), then press Calculate"
            Even.ForeColor = Color.Blue
            loadkg.Visible = True
            attach.Visible = True
            Label1.Visible = True
            Label2.Visible = True
            Label9.Visible = True
            PictureBox1.Visible = True
            load1.Text = ""
            load2.Text = ""
            loadkg.Text = ""
            attach.Text = ""
            swl1.Text = ""
            swl2.Text = ""
            load1.Visible = False
            load2.Visible = False
            swl1.Visible = False
            swl2.Visible = False
            Label5.Visible = False
            Label6.Visible = False
            total.Visible = False
            Label7.Visible = False
            Label8.Visible = False
            Target.Visible = False
            PictureBox2.Visible = False
            total2.Visible = False
            Target.Text = "Target Load per Machine"
            Label10.Visible = False
            Button1.Visible = True
            Button2.Visible = False
        Else
            ' This branch runs when the other mode is chosen or Button2 unchecks this one.
            Even.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the Even handler for two separate machine loads. Target.Text is left as it is
    ''' because every uneven calculation overwrites it before it is shown.
    ''' </summary>
    Public Sub uneven_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uneven.CheckedChanged
        If uneven.Checked = True Then
            Label4.ForeColor = Color.DarkOrange
            Label4.Text = "Please enter the Total Load to be lifted (including all attachments and Quick hitches) by each machine, then press Calculate"
            uneven.ForeColor = Color.DarkOrange
            load1.Visible = True
            load2.Visible = True
            load1.ForeColor = Color.DarkOrange
            load2.ForeColor = Color.DarkOrange
            Label7.Visible = True
            Label8.Visible = True
            Label9.Visible = True
            PictureBox2.Visible = True
            load1.Text = ""
            load2.Text = ""
            swl1.Text = ""
            swl2.Text = ""
            total2.Text = ""
            swl1.Visible = False
            swl2.Visible = False
            total.Visible = False
            total2.Visible = False
            Target.Visible = False
            loadkg.Visible = False
            attach.Visible = False
            Label1.Visible = False
            Label2.Visible = False
            Label5.Visible = False
            Label6.Visible = False
            PictureBox1.Visible = False
            loadkg.Text = ""
            attach.Text = ""
            Label10.Visible = False
            Button1.Visible = True
            Button2.Visible = False
        Else
            ' Only the caption colour is reset; the other handler or Button2 deals with the
            ' controls.
            uneven.ForeColor = Color.Black
        End If
    End Sub

    'Presentation Timers
    Public Sub sleeptimer()
        ' Sleep blocks the calling thread; called from Button1's click handler, it holds the UI
        ' thread, so the form neither repaints nor responds for 500 ms.
        Threading.Thread.Sleep(500)
    End Sub

End Class
