''' <summary>
''' Two enums number PLC debug data items. The first counts implicitly from 0, so Flag1_16 = 0,
''' Counter1 = 3, Timer1 = 23 and Var1H = 44. The second gives explicit values from 123 to 166.
''' </summary>
Public Enum PLC_DebugData
    Flag1_16
    Flag17_32
    Flag33_40
    Counter1
    Counter2
    Counter3
    Counter4
    Counter5
    Counter6
    Counter7
    Counter8
    Counter9
    Counter10
    Counter11
    Counter12
    Counter13
    Counter14
    Counter15
    Counter16
    Counter17
    Counter18
    Counter19
    Counter20
    ''' <summary>
    ''' Timer1 lands on 23 because three flag items and twenty counters come before it; inserting
    ''' any member above shifts every later value.
    ''' </summary>
    Timer1
    Timer2
    Timer3
    Timer4
    Timer5
    Timer6
    Timer7
    Timer8
    Timer9
    Timer10
    Timer11
    Timer12
    Timer13
    Timer14
    Timer15
    Timer16
    Timer17
    Timer18
    Timer19
    Timer20
    Var1L
    Var1H
End Enum
''' <summary>
''' The values are explicit and consecutive: TimerN = 122 + N (Timer20 = 142), TimerPulseN = 142 +
''' N, and R_data1_L starts at 163.
''' </summary>
Public Enum PLC_DebugData_EX
    Timer1 = 123
    Timer2 = 124
    Timer3 = 125
    Timer4 = 126
    Timer5 = 127
    Timer6 = 128
    Timer7 = 129
    Timer8 = 130
    Timer9 = 131
    Timer10 = 132
    Timer11 = 133
    Timer12 = 134
    Timer13 = 135
    Timer14 = 136
    Timer15 = 137
    Timer16 = 138
    Timer17 = 139
    Timer18 = 140
    Timer19 = 141
    Timer20 = 142
    TimerPulse1 = 143
    TimerPulse2 = 144
    TimerPulse3 = 145
    TimerPulse4 = 146
    TimerPulse5 = 147
    TimerPulse6 = 148
    TimerPulse7 = 149
    TimerPulse8 = 150
    TimerPulse9 = 151
    TimerPulse10 = 152
    TimerPulse11 = 153
    TimerPulse12 = 154
    TimerPulse13 = 155
    TimerPulse14 = 156
    TimerPulse15 = 157
    TimerPulse16 = 158
    TimerPulse17 = 159
    TimerPulse18 = 160
    TimerPulse19 = 161
    TimerPulse20 = 162
    R_data1_L = 163
    R_data1_H = 164
    R_data2_L = 165
    R_data2_H = 166
End Enum
