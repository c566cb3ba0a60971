''' <summary>
''' The form shows twenty lamps in six columns, left to right: hour tens, hour ones, minute tens,
''' minute ones, second tens, second ones. In each lamp name the first digit picks the column (1 for
''' tens, 2 for ones) and the second picks the bit, worth 1, 2, 4 and 8 from the bottom lamp up.
''' Hour tens needs only two lamps. Minute and second tens need three, since those digits never pass
''' 5. The timer is enabled in the designer with a 1000 ms interval, so ticks start with the form
''' and nothing here starts them.
''' </summary>
Public Class frmBinaryDeskClock
    ''' <summary>
    ''' The timer's first tick comes about a second after the form starts, so the lamps are set once
    ''' here. Without this, the form would open showing the images set in the designer.
    ''' </summary>
    Private Sub frmBinaryDeskClock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Update The Hours, Minutes, And Seconds
        UpdateTime(DateTime.Now)
    End Sub

    ''' <summary>
    ''' The clock is read fresh on every tick rather than counted from ticks, so a late tick never
    ''' builds up drift; the next redraw simply shows the current time. A Windows Forms timer raises
    ''' Tick on the UI thread, so setting Image here needs no marshalling.
    ''' </summary>
    Private Sub tmrSecond_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSecond.Tick
        'Update The Hours, Minutes, And Seconds
        UpdateTime(DateTime.Now)
    End Sub

    'This Subroutine Is To Update The Time Each Second
    Sub UpdateTime(ByVal time As DateTime)
        'Cases For The Hours
        'Makes sure that they're binary images correspond in number.
        Select Case time.Hour
            ' UpdateTime works as three lookup tables, from the current value to lamp states.
            ' Every case sets every lamp in its group, lit or unlit, so no lamp carries over its
            ' state from the previous second; any new or edited case must do the same. Hour runs 0
            ' to 23 and Minute and Second run 0 to 59, so the cases cover every value DateTime can
            ' give and no Case Else is reached. Hours show in 12-hour form: hour H and hour H+12
            ' light the same lamps, so morning and afternoon look alike. picHour12 stays unlit in
            ' every hour case because the 12-hour tens digit is only ever 0 or 1. Midnight shows
            ' 12: tens 1 on picHour11 and ones 2 on picHour22.
            Case 0
                ' Hour 0 gets its digits from 0 mod 12, which is 0 and is shown as 12. That gives
                ' tens 1 and ones 2, binary 0010, so among the four ones lamps only the 2 lamp is
                ' lit.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.lit
                picHour21.Image = My.Resources.unlit
                ' picHour11 is the tens lamp worth 1. Because picHour12 never lights, this lamp
                ' carries the whole hour tens digit, and it is lit only for hours 0, 10, 11, 12,
                ' 22 and 23.
                picHour11.Image = My.Resources.lit
                picHour12.Image = My.Resources.unlit
            ' Hour 1 shows 01: ones 1.
            Case 1
                ' Going from hour 0 to hour 1 changes three lamps: the tens lamp and the 2 lamp go
                ' dark and the 1 lamp lights, because the display goes from 12 to 01.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.unlit
                ' picHour21 is the ones lamp worth 1. It is lit exactly when the shown ones digit
                ' is odd, here 1.
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 2 shows 02: ones 2.
            Case 2
                ' Going from hour 1 to hour 2 changes two lamps: the 1 lamp goes out and the 2
                ' lamp lights. This is the usual binary carry from 01 to 10.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.lit
                picHour21.Image = My.Resources.unlit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 3 shows 03: ones 2+1.
            Case 3
                ' Hour 3 is binary 0011 in the ones column, so the two lower lamps are lit and the
                ' 4 and 8 lamps stay dark. Only picHour21 changes from hour 2.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.lit
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 4 shows 04: ones 4.
            Case 4
                ' Hour 4 is binary 0100. Going from 3 clears both lower ones lamps and lights
                ' picHour23, so three lamps change at once.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.lit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.unlit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 5 shows 05: ones 4+1.
            Case 5
                ' Hour 5 is binary 0101. picHour23 stays lit from hour 4 and picHour21 is added, a
                ' single change.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.lit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 6 shows 06: ones 4+2.
            Case 6
                ' Hour 6 is binary 0110. picHour21, which was lit at hour 5, goes dark and
                ' picHour22 lights.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.lit
                picHour22.Image = My.Resources.lit
                picHour21.Image = My.Resources.unlit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 7 shows 07: ones 4+2+1.
            Case 7
                ' Hour 7 is binary 0111. This is the most lamps the hour group ever lights at
                ' once: three, all in the ones column. The same row comes back at hour 19.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.lit
                picHour22.Image = My.Resources.lit
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 8 shows 08: ones 8.
            Case 8
                ' picHour24 is the top ones lamp, worth 8, and it is lit for only four hours of
                ' the day: 8, 9, 20 and 21. Going from hour 7 to hour 8 flips all four ones lamps.
                picHour24.Image = My.Resources.lit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.unlit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 9 shows 09: ones 8+1.
            Case 9
                ' Hour 9 is binary 1001, the largest ones digit, so picHour24 and picHour21 are
                ' the only lamps lit. The next hour carries into the tens column.
                picHour24.Image = My.Resources.lit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 10: tens 1, ones 0.
            Case 10
                ' Hour 10 splits into tens 1 and ones 0. Its ones column is fully dark, and three
                ' lamps change from hour 9: the 8 and 1 lamps go out and picHour11 lights.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.unlit
                picHour11.Image = My.Resources.lit
                picHour12.Image = My.Resources.unlit
            ' Hour 11: tens 1, ones 1.
            Case 11
                ' Hour 11 adds only the ones 1 lamp to the row for hour 10, giving two lit lamps,
                ' one in each column.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.lit
                picHour12.Image = My.Resources.unlit
            ' Noon shows 12, the same lamps as midnight: tens 1, ones 2.
            Case 12
                ' Hour 12 mod 12 is 0, which is shown as 12 just like hour 0, so this row must
                ' stay identical to Case 0 for noon and midnight to read alike. From hour 11 only
                ' two ones lamps change: the 1 lamp goes off and the 2 lamp comes on.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.lit
                picHour21.Image = My.Resources.unlit
                picHour11.Image = My.Resources.lit
                picHour12.Image = My.Resources.unlit
            ' Hour 13 shows 01, the same as hour 1.
            Case 13
                ' Hour 13 minus 12 gives 1. The tens lamp lit at noon goes dark here, and every
                ' case from 13 to 21 leaves both tens lamps unlit.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 14 shows 02: ones 2.
            Case 14
                ' Hour 14 minus 12 gives 2. This row matches Case 2 lamp for lamp, and every case
                ' from 13 to 23 likewise matches the case twelve hours earlier, so an edit to one
                ' needs the same edit to its partner.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.lit
                picHour21.Image = My.Resources.unlit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 15 shows 03: ones 2+1.
            Case 15
                ' Hour 15 minus 12 gives 3, binary 0011, the same row as Case 3.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.lit
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 16 shows 04: ones 4.
            Case 16
                ' Hour 16 minus 12 gives 4, binary 0100. It makes the same three-lamp change from
                ' hour 15 that hour 4 makes from hour 3.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.lit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.unlit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 17 shows 05: ones 4+1.
            Case 17
                ' Hour 17 minus 12 gives 5, binary 0101. Only picHour21 changes from hour 16.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.lit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 18 shows 06: ones 4+2.
            Case 18
                ' Hour 18 minus 12 gives 6, binary 0110. picHour21 goes dark and picHour22 lights,
                ' two changes from hour 17.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.lit
                picHour22.Image = My.Resources.lit
                picHour21.Image = My.Resources.unlit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 19 shows 07: ones 4+2+1.
            Case 19
                ' Hour 19 minus 12 gives 7, binary 0111, three lamps lit. The next hour flips all
                ' four ones lamps to show 8.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.lit
                picHour22.Image = My.Resources.lit
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 20 shows 08: ones 8.
            Case 20
                ' Hour 20 minus 12 gives 8, binary 1000. picHour24 is lit for the first time since
                ' hour 9.
                picHour24.Image = My.Resources.lit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.unlit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 21 shows 09: ones 8+1.
            Case 21
                ' Hour 21 minus 12 gives 9, binary 1001. This is the last hour of the day that
                ' lights picHour24.
                picHour24.Image = My.Resources.lit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.unlit
                picHour12.Image = My.Resources.unlit
            ' Hour 22 shows 10: tens 1, ones 0.
            Case 22
                ' Hour 22 minus 12 gives 10. The ones digit wraps from 9 to 0, clearing picHour24
                ' and picHour21, and the tens lamp comes back on, so three lamps change at once.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.unlit
                picHour11.Image = My.Resources.lit
                picHour12.Image = My.Resources.unlit
            ' Hour 23 shows 11: tens 1, ones 1. The next hour is 0, which shows 12.
            Case 23
                ' Hour 23 minus 12 gives 11. At the change to hour 0 only two hour lamps move,
                ' picHour21 going dark and picHour22 lighting, because 11 becomes 12 while the
                ' tens lamp stays lit.
                picHour24.Image = My.Resources.unlit
                picHour23.Image = My.Resources.unlit
                picHour22.Image = My.Resources.unlit
                picHour21.Image = My.Resources.lit
                picHour11.Image = My.Resources.lit
                picHour12.Image = My.Resources.unlit
        End Select
        'Cases For The Minutes
        'Makes sure that they're binary images correspond in number.
        Select Case time.Minute
            ' The tens digit (0 to 5) goes on picMinute11 to 13 and the ones digit on picMinute21
            ' to 24, each in plain binary. Minute 0 leaves all seven lamps unlit.
            Case 0
                ' The tens digit is the minute divided by 10 and the ones digit is the remainder.
                ' For minute 0 both are 0, so this is the only minute case that lights nothing.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                ' picMinute11, 12 and 13 hold the tens digit with weights 1, 2 and 4. Three lamps
                ' could show up to 7, but no case sets the patterns for 6 or 7, since a minute
                ' tens digit stops at 5.
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 1: ones 1.
            Case 1
                ' Minute 1 is 0 tens and 1 ones. Since ten is even, the ones digit has the same
                ' parity as the minute, so picMinute21 is lit on every odd minute and dark on
                ' every even one.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 2: ones 2.
            Case 2
                ' Minute 2 has ones 0010. Two lamps change from minute 1: the 1 lamp goes off and
                ' the 2 lamp comes on.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 3: ones 2+1.
            Case 3
                ' Minute 3 has ones 0011. Only picMinute21 changes from minute 2.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 4: ones 4.
            Case 4
                ' Minute 4 has ones 0100. picMinute23, worth 4, lights here and stays lit for ones
                ' digits 4 to 7 in every ten-minute block. Three lamps change from minute 3.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 5: ones 4+1.
            Case 5
                ' Minute 5 has ones 0101. picMinute23 stays lit and picMinute21 returns, one
                ' change.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 6: ones 4+2.
            Case 6
                ' Minute 6 has ones 0110. picMinute21 goes off and picMinute22 comes on.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 7: ones 4+2+1.
            Case 7
                ' Minute 7 has ones 0111, all three lower ones lamps lit. A minute later all four
                ' ones lamps flip.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 8: ones 8.
            Case 8
                ' Minute 8 has ones 1000. picMinute24, worth 8, is lit only when the ones digit is
                ' 8 or 9, which is twelve minutes of each hour.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 9: ones 8+1.
            Case 9
                ' Minute 9 has ones 1001, the highest ones digit, so the next minute carries into
                ' the tens column.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 10: tens 1, ones 0.
            Case 10
                ' Minute 10 is 10 / 10 = 1 with remainder 0. The carry clears picMinute24 and
                ' picMinute21 and lights picMinute11, three changes in one step.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 11: tens 1, ones 1.
            Case 11
                ' Minute 11 has tens 1 and ones 1, so the bottom lamp of each column is lit and
                ' only picMinute21 changes from minute 10.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 12: tens 1, ones 2.
            Case 12
                ' Minute 12 splits into 1 and 2. The tens lamps keep the state they had at minute
                ' 10, and through minute 19 only the ones rows change.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 13: tens 1, ones 2+1.
            Case 13
                ' Minute 13 splits into 1 and 3, ones 0011. One change from minute 12.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 14: tens 1, ones 4.
            Case 14
                ' Minute 14 splits into 1 and 4, ones 0100. Both lower ones lamps go out and
                ' picMinute23 lights, three changes.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 15: tens 1, ones 4+1.
            Case 15
                ' Minute 15 splits into 1 and 5, ones 0101. One change from minute 14.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 16: tens 1, ones 4+2.
            Case 16
                ' Minute 16 splits into 1 and 6, ones 0110. Two changes from minute 15.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 17: tens 1, ones 4+2+1.
            Case 17
                ' Minute 17 splits into 1 and 7, ones 0111, which lights four lamps: the tens 1
                ' lamp and the three lower ones lamps.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 18: tens 1, ones 8.
            Case 18
                ' Minute 18 splits into 1 and 8, ones 1000. The step from 7 to 8 flips all four
                ' ones lamps.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 19: tens 1, ones 8+1.
            Case 19
                ' Minute 19 splits into 1 and 9, ones 1001. One change from minute 18.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.unlit
            ' Minute 20: tens 2, ones 0.
            Case 20
                ' Minute 20 is 20 / 10 = 2 with remainder 0. Four lamps change from minute 19:
                ' picMinute24, 21 and 11 go dark and picMinute12 lights, as the tens count goes
                ' from 001 to 010.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 21: tens 2, ones 1.
            Case 21
                ' Minute 21 splits into 2 and 1. picMinute12, worth 2 in the tens column, stays
                ' lit for minutes 20 to 39.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 22: tens 2, ones 2.
            Case 22
                ' Minute 22 splits into 2 and 2, so the same weight lights in both columns:
                ' picMinute12 and picMinute22.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 23: tens 2, ones 2+1.
            Case 23
                ' Minute 23 splits into 2 and 3, ones 0011. Only picMinute21 changes from minute
                ' 22.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 24: tens 2, ones 4.
            Case 24
                ' Minute 24 splits into 2 and 4, ones 0100. Three changes from minute 23.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 25: tens 2, ones 4+1.
            Case 25
                ' Minute 25 splits into 2 and 5, ones 0101. One change from minute 24.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 26: tens 2, ones 4+2.
            Case 26
                ' Minute 26 splits into 2 and 6, ones 0110. Two changes from minute 25.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 27: tens 2, ones 4+2+1.
            Case 27
                ' Minute 27 splits into 2 and 7, ones 0111, four lamps lit in all.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 28: tens 2, ones 8.
            Case 28
                ' Minute 28 splits into 2 and 8, ones 1000. All four ones lamps flip from minute
                ' 27.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 29: tens 2, ones 8+1.
            Case 29
                ' Minute 29 splits into 2 and 9, ones 1001. The next minute clears both lit ones
                ' lamps and adds picMinute11.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 30: tens 2+1, ones 0.
            Case 30
                ' Minute 30 is 30 / 10 = 3, tens 011, so picMinute11 and picMinute12 are lit and
                ' picMinute13 is dark. Three lamps change from minute 29.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 31: tens 2+1, ones 1.
            Case 31
                ' Minute 31 splits into 3 and 1. Through minute 39 the tens lamps hold the 011
                ' pattern set at minute 30.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 32: tens 2+1, ones 2.
            Case 32
                ' Minute 32 splits into 3 and 2, ones 0010. Two changes from minute 31.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 33: tens 2+1, ones 2+1.
            Case 33
                ' Minute 33 splits into 3 and 3, which gives the same 011 pattern in the lower
                ' three lamps of both columns, four lit in all.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 34: tens 2+1, ones 4.
            Case 34
                ' Minute 34 splits into 3 and 4, ones 0100. Three changes from minute 33.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 35: tens 2+1, ones 4+1.
            Case 35
                ' Minute 35 splits into 3 and 5, ones 0101. One change from minute 34.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 36: tens 2+1, ones 4+2.
            Case 36
                ' Minute 36 splits into 3 and 6, ones 0110. Two changes from minute 35.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 37: tens 2+1, ones 4+2+1.
            Case 37
                ' Minute 37 splits into 3 (011) and 7 (0111), lighting five lamps. That is the
                ' most any minute shows, and only minute 57 ties it.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 38: tens 2+1, ones 8.
            Case 38
                ' Minute 38 splits into 3 and 8, ones 1000. All four ones lamps flip from minute
                ' 37.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 39: tens 2+1, ones 8+1.
            Case 39
                ' Minute 39 splits into 3 and 9, ones 1001. The next minute changes five lamps,
                ' the largest step in this table.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.lit
                picMinute13.Image = My.Resources.unlit
            ' Minute 40: tens 4, ones 0.
            Case 40
                ' Minute 40 is 40 / 10 = 4, tens 100. picMinute11 and 12 go dark, picMinute13
                ' lights alone in its column, and the ones 8 and 1 lamps clear, five changes in
                ' all.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 41: tens 4, ones 1.
            Case 41
                ' Minute 41 splits into 4 and 1. picMinute13, worth 4, is lit for minutes 40 to 59
                ' only.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 42: tens 4, ones 2.
            Case 42
                ' Minute 42 splits into 4 and 2, ones 0010. Two changes from minute 41.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 43: tens 4, ones 2+1.
            Case 43
                ' Minute 43 splits into 4 and 3, ones 0011. One change from minute 42.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 44: tens 4, ones 4.
            Case 44
                ' Minute 44 splits into 4 and 4, so the 4 lamp is lit in both columns.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 45: tens 4, ones 4+1.
            Case 45
                ' Minute 45 splits into 4 and 5, ones 0101. One change from minute 44.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 46: tens 4, ones 4+2.
            Case 46
                ' Minute 46 splits into 4 and 6, ones 0110. Two changes from minute 45.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 47: tens 4, ones 4+2+1.
            Case 47
                ' Minute 47 splits into 4 and 7, ones 0111, four lamps lit.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 48: tens 4, ones 8.
            Case 48
                ' Minute 48 splits into 4 and 8, ones 1000. All four ones lamps flip from minute
                ' 47.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 49: tens 4, ones 8+1.
            Case 49
                ' Minute 49 splits into 4 and 9, ones 1001. One change from minute 48.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.unlit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 50: tens 4+1, ones 0.
            Case 50
                ' Minute 50 is 50 / 10 = 5, tens 101, so picMinute11 and picMinute13 are lit
                ' around a dark picMinute12. Three lamps change from minute 49.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 51: tens 4+1, ones 1.
            Case 51
                ' Minute 51 splits into 5 and 1. The tens lamps keep the 101 pattern until the
                ' hour turns.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 52: tens 4+1, ones 2.
            Case 52
                ' Minute 52 splits into 5 and 2, ones 0010. Two changes from minute 51.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 53: tens 4+1, ones 2+1.
            Case 53
                ' Minute 53 splits into 5 and 3, ones 0011, four lamps lit.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 54: tens 4+1, ones 4.
            Case 54
                ' Minute 54 splits into 5 and 4, ones 0100. Three changes from minute 53.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 55: tens 4+1, ones 4+1.
            Case 55
                ' Minute 55 splits into 5 and 5, ones 0101. The lower three lamps of both columns
                ' show the same 101 pattern.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 56: tens 4+1, ones 4+2.
            Case 56
                ' Minute 56 splits into 5 and 6, ones 0110. Two changes from minute 55.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 57: tens 4+1, ones 4+2+1.
            Case 57
                ' Minute 57 splits into 5 (101) and 7 (0111), lighting five lamps, tying minute 37
                ' for the most.
                picMinute24.Image = My.Resources.unlit
                picMinute23.Image = My.Resources.lit
                picMinute22.Image = My.Resources.lit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 58: tens 4+1, ones 8.
            Case 58
                ' Minute 58 splits into 5 and 8, ones 1000. All four ones lamps flip from minute
                ' 57.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.unlit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
            ' Minute 59: tens 4+1, ones 8+1. The next minute is 0, which turns every lamp off.
            Case 59
                ' Minute 59 splits into 5 and 9. Its four lit lamps are picMinute24, 21, 11 and
                ' 13, and all of them go out when the hour turns.
                picMinute24.Image = My.Resources.lit
                picMinute23.Image = My.Resources.unlit
                picMinute22.Image = My.Resources.unlit
                picMinute21.Image = My.Resources.lit
                picMinute11.Image = My.Resources.lit
                picMinute12.Image = My.Resources.unlit
                picMinute13.Image = My.Resources.lit
        End Select
        'Cases For The Seconds
        'Makes sure that they're binary images correspond in number.
        Select Case time.Second
            ' Seconds use the same column layout as minutes, and this table matches the minutes
            ' table case for case and lamp for lamp. Second 0 leaves all seven lamps unlit.
            Case 0
                ' Second 0 splits into 0 / 10 = 0 with remainder 0. It is the only second case
                ' with no lamp lit, so the seconds group goes fully dark once a minute, and this
                ' row must stay equal to the row for minute 0.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                ' When second 59 becomes 0, picSecond11 and picSecond13 go dark together with the
                ' ones 8 and 1 lamps. That is four changes in one tick, the same turnover the
                ' minute group makes at the top of the hour.
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 1: ones 1.
            Case 1
                ' Second 1 lights one lamp. Since ten is even, a second's ones digit has the same
                ' parity as the second, so picSecond21 is lit on every odd second and dark on
                ' every even one.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 2: ones 2.
            Case 2
                ' Second 2 has ones 0010, one lamp lit. Two lamps change from second 1.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 3: ones 2+1.
            Case 3
                ' Second 3 has ones 0011, two lamps lit. Only picSecond21 changes from second 2.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 4: ones 4.
            Case 4
                ' Second 4 has ones 0100. Three lamps change from second 3: the 1 and 2 lamps go
                ' off and the 4 lamp comes on.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 5: ones 4+1.
            Case 5
                ' Second 5 has ones 0101, two lamps lit, one change from second 4.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 6: ones 4+2.
            Case 6
                ' Second 6 has ones 0110, two lamps lit. picSecond21 goes out as picSecond22
                ' lights.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 7: ones 4+2+1.
            Case 7
                ' Second 7 has ones 0111, three lamps lit. That is the most the ones column ever
                ' shows, since four lit lamps would mean 15, above any digit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 8: ones 8.
            Case 8
                ' Second 8 has ones 1000. All four ones lamps change from second 7, and
                ' picSecond24 lights for the first time in this minute.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 9: ones 8+1.
            Case 9
                ' Second 9 has ones 1001, two lamps lit. The next tick carries into the tens
                ' column.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 10: tens 1, ones 0.
            Case 10
                ' Second 10 is 10 / 10 = 1 with remainder 0. Three lamps change from second 9:
                ' picSecond24 and picSecond21 go out and picSecond11 comes on.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 11: tens 1, ones 1.
            Case 11
                ' Second 11 splits into 1 and 1, so the bottom lamp of each column is lit, two in
                ' all.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 12: tens 1, ones 2.
            Case 12
                ' Second 12 splits into 1 and 2 (ones 0010), two lamps lit. The tens lamps keep
                ' their state from second 10 through 19.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 13: tens 1, ones 2+1.
            Case 13
                ' Second 13 splits into 1 and 3 (ones 0011), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 14: tens 1, ones 4.
            Case 14
                ' Second 14 splits into 1 and 4 (ones 0100), two lamps lit, after three changes
                ' from second 13.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 15: tens 1, ones 4+1.
            Case 15
                ' Second 15 splits into 1 and 5 (ones 0101), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 16: tens 1, ones 4+2.
            Case 16
                ' Second 16 splits into 1 and 6 (ones 0110), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 17: tens 1, ones 4+2+1.
            Case 17
                ' Second 17 splits into 1 and 7 (ones 0111), four lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 18: tens 1, ones 8.
            Case 18
                ' Second 18 splits into 1 and 8 (ones 1000), two lamps lit. The ones column flips
                ' all four lamps from second 17.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 19: tens 1, ones 8+1.
            Case 19
                ' Second 19 splits into 1 and 9 (ones 1001), three lamps lit.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.unlit
            ' Second 20: tens 2, ones 0.
            Case 20
                ' Second 20 is 20 / 10 = 2, tens 010. Four lamps change from second 19, matching
                ' the 7-to-8 steps: picSecond24, 21 and 11 go out and picSecond12 comes on.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 21: tens 2, ones 1.
            Case 21
                ' Second 21 splits into 2 and 1, two lamps lit. picSecond12, worth 2 in the tens
                ' column, stays lit from second 20 to second 39.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 22: tens 2, ones 2.
            Case 22
                ' Second 22 splits into 2 and 2, so the 2 lamp is lit in both columns.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 23: tens 2, ones 2+1.
            Case 23
                ' Second 23 splits into 2 and 3 (ones 0011), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 24: tens 2, ones 4.
            Case 24
                ' Second 24 splits into 2 and 4 (ones 0100), two lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 25: tens 2, ones 4+1.
            Case 25
                ' Second 25 splits into 2 and 5 (ones 0101), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 26: tens 2, ones 4+2.
            Case 26
                ' Second 26 splits into 2 and 6 (ones 0110), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 27: tens 2, ones 4+2+1.
            Case 27
                ' Second 27 splits into 2 and 7 (ones 0111), four lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 28: tens 2, ones 8.
            Case 28
                ' Second 28 splits into 2 and 8 (ones 1000), two lamps lit.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 29: tens 2, ones 8+1.
            Case 29
                ' Second 29 splits into 2 and 9 (ones 1001), three lamps lit.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 30: tens 2+1, ones 0.
            Case 30
                ' Second 30 has tens 3, binary 011, so picSecond11 and picSecond12 are lit. Three
                ' lamps change from second 29.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 31: tens 2+1, ones 1.
            Case 31
                ' Second 31 splits into 3 and 1, three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 32: tens 2+1, ones 2.
            Case 32
                ' Second 32 splits into 3 and 2 (ones 0010), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 33: tens 2+1, ones 2+1.
            Case 33
                ' Second 33 splits into 3 and 3, which gives the same 011 pattern in the lower
                ' three lamps of each column, four lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 34: tens 2+1, ones 4.
            Case 34
                ' Second 34 splits into 3 and 4 (ones 0100), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 35: tens 2+1, ones 4+1.
            Case 35
                ' Second 35 splits into 3 and 5 (ones 0101), four lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 36: tens 2+1, ones 4+2.
            Case 36
                ' Second 36 splits into 3 and 6 (ones 0110), four lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 37: tens 2+1, ones 4+2+1.
            Case 37
                ' Second 37 splits into 3 (011) and 7 (0111), lighting five lamps. That is the
                ' most any second or minute shows, and only 57 ties it.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 38: tens 2+1, ones 8.
            Case 38
                ' Second 38 splits into 3 and 8 (ones 1000), three lamps lit.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 39: tens 2+1, ones 8+1.
            Case 39
                ' Second 39 splits into 3 and 9 (ones 1001), four lamps lit. The next tick changes
                ' five lamps.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.lit
                picSecond13.Image = My.Resources.unlit
            ' Second 40: tens 4, ones 0.
            Case 40
                ' Second 40 has tens 4, binary 100, so picSecond13 lights alone in its column
                ' while picSecond11, 12, 24 and 21 go dark. These five changes are the largest
                ' step in this table.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 41: tens 4, ones 1.
            Case 41
                ' Second 41 splits into 4 and 1, two lamps lit. picSecond13, worth 4, is lit for
                ' seconds 40 to 59 only.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 42: tens 4, ones 2.
            Case 42
                ' Second 42 splits into 4 and 2 (ones 0010), two lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 43: tens 4, ones 2+1.
            Case 43
                ' Second 43 splits into 4 and 3 (ones 0011), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 44: tens 4, ones 4.
            Case 44
                ' Second 44 splits into 4 and 4, so the 4 lamp is lit in both columns, two in all.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 45: tens 4, ones 4+1.
            Case 45
                ' Second 45 splits into 4 and 5 (ones 0101), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 46: tens 4, ones 4+2.
            Case 46
                ' Second 46 splits into 4 and 6 (ones 0110), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 47: tens 4, ones 4+2+1.
            Case 47
                ' Second 47 splits into 4 and 7 (ones 0111), four lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 48: tens 4, ones 8.
            Case 48
                ' Second 48 splits into 4 and 8 (ones 1000), two lamps lit, after all four ones
                ' lamps flip.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 49: tens 4, ones 8+1.
            Case 49
                ' Second 49 splits into 4 and 9 (ones 1001), three lamps lit.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.unlit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 50: tens 4+1, ones 0.
            Case 50
                ' Second 50 has tens 5, binary 101, so picSecond11 and picSecond13 are lit and
                ' picSecond12 is dark. Three lamps change from second 49.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 51: tens 4+1, ones 1.
            Case 51
                ' Second 51 splits into 5 and 1, three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 52: tens 4+1, ones 2.
            Case 52
                ' Second 52 splits into 5 and 2 (ones 0010), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 53: tens 4+1, ones 2+1.
            Case 53
                ' Second 53 splits into 5 and 3 (ones 0011), four lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 54: tens 4+1, ones 4.
            Case 54
                ' Second 54 splits into 5 and 4 (ones 0100), three lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 55: tens 4+1, ones 4+1.
            Case 55
                ' Second 55 splits into 5 and 5, which gives the 101 pattern in the lower three
                ' lamps of both columns, four lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 56: tens 4+1, ones 4+2.
            Case 56
                ' Second 56 splits into 5 and 6 (ones 0110), four lamps lit.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 57: tens 4+1, ones 4+2+1.
            Case 57
                ' Second 57 splits into 5 (101) and 7 (0111), lighting five lamps, tying second
                ' 37.
                picSecond24.Image = My.Resources.unlit
                picSecond23.Image = My.Resources.lit
                picSecond22.Image = My.Resources.lit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 58: tens 4+1, ones 8.
            Case 58
                ' Second 58 splits into 5 and 8 (ones 1000), three lamps lit.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.unlit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
            ' Second 59: tens 4+1, ones 8+1. DateTime.Second never reaches 60, so the next value
            ' is always 0.
            Case 59
                ' Second 59 splits into 5 and 9, four lamps lit: picSecond24, 21, 11 and 13. All
                ' of them go dark on the next tick.
                picSecond24.Image = My.Resources.lit
                picSecond23.Image = My.Resources.unlit
                picSecond22.Image = My.Resources.unlit
                picSecond21.Image = My.Resources.lit
                picSecond11.Image = My.Resources.lit
                picSecond12.Image = My.Resources.unlit
                picSecond13.Image = My.Resources.lit
        End Select
    End Sub
End Class
