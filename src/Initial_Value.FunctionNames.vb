Partial Module Initial_Value
    ''' <summary>
    ''' Builds the GetName table of parameter display names, one string per fixed index from 0 to
    ''' 2504, in the language selected by InitValue(1). Each call starts again from an empty table.
    ''' </summary>
    Public Sub Fun_Name_init()
        Dim k As Integer
        Dim Temp As Integer
        Dim j As Integer
        Temp = 0
        ' ReDim without Preserve throws away every name from an earlier call and leaves all 2505
        ' entries, indices 0 to 2504, as Nothing. Any index the chosen branch does not write stays
        ' Nothing.
        ReDim GetName(2504)
        ' A value of 0 fills Chinese names and 1 fills English names. For any other value the
        ' whole table is left as Nothing. Positions are absolute array indices, and the blocks
        ' below note the range each one covers.
        If InitValue(1) = 0 Then '如果中国
            For j = 0 To 2504
                GetName(j) = GetName(j)
            Next
            'Rated Voltage(V)
            GetName(Temp + 0) = "额定电压(V)"
            'Rated Frequency(Hz)
            GetName(Temp + 1) = "额定频率(Hz)"
            'PT Fitted 电压互感器使能
            GetName(Temp + 2) = "电压互感器使能"
            'PT Primary(V) 
            GetName(Temp + 3) = "电压互感器初级电压(V)"
            'PT Secondary(V) 
            GetName(Temp + 4) = "电压互感器次级电压(V)"
            ' Each of the four alarm kinds has three stages of four entries (enable, value, delay,
            ' type), so each kind spans 12 indices. Over voltage takes 5 to 16, under voltage 17
            ' to 28, over frequency 29 to 40 and under frequency 41 to 52. For example, over
            ' voltage stage 3 enable is at 5 + 2 × 4 = 13.
            For k = 0 To 2
                'Over Voltage Enable 
                GetName(Temp + 5 + k * 4) = "过压报警使能" & (k + 1)
                'Over Voltage Value 
                GetName(Temp + 6 + k * 4) = "过压报警阈值百分比" & (k + 1)
                'Over Voltage Delay
                GetName(Temp + 7 + k * 4) = "过压报警延时" & (k + 1) & "(s)"
                'Over Voltage Type 
                GetName(Temp + 8 + k * 4) = "过压报警类型" & (k + 1)
                'Under Voltage Enable 
                GetName(Temp + 17 + k * 4) = "欠压报警使能" & (k + 1)
                'Under Voltage Value
                GetName(Temp + 18 + k * 4) = "欠压报警阈值百分比" & (k + 1)
                'Under Voltage Delay
                GetName(Temp + 19 + k * 4) = "欠压报警延时" & (k + 1) & "(s)"
                'Under Voltage Type
                GetName(Temp + 20 + k * 4) = "欠压报警类型" & (k + 1)
                'Over Frequency Enable 
                GetName(Temp + 29 + k * 4) = "过频报警使能" & (k + 1)
                'Over Frequency Value
                GetName(Temp + 30 + k * 4) = "过频报警阈值百分比" & (k + 1)
                'Over Frequency Delay 
                GetName(Temp + 31 + k * 4) = "过频报警延时" & (k + 1) & "(s)"
                'Over Frequency Type 
                GetName(Temp + 32 + k * 4) = "过频报警类型" & (k + 1)
                'Under Frequency Enable 
                GetName(Temp + 41 + k * 4) = "欠频报警使能" & (k + 1)
                'Under Frequency Value 
                GetName(Temp + 42 + k * 4) = "欠频报警阈值百分比" & (k + 1)
                'Under Frequency Delay 
                GetName(Temp + 43 + k * 4) = "欠频报警延时" & (k + 1) & "(s)"
                'Under Frequency Type 
                GetName(Temp + 44 + k * 4) = "欠频报警类型" & (k + 1)
            Next
            'Frequency Rate Of Change Enable
            GetName(Temp + 53) = "频率变化率报警使能"
            'Frequency Rate Of Change Value(Hz/s)
            GetName(Temp + 54) = "频率变化率报警阈值(Hz/s)"
            'Frequency Rate Of Change Delay(s)
            GetName(Temp + 55) = "频率变化率报警延时(s)"
            'Frequency Rate Of Change Type
            GetName(Temp + 56) = "频率变化率报警类型"
            'Vector Drift Enable
            GetName(Temp + 57) = "矢量漂移报警使能"
            'Vector Drift Value(°)
            GetName(Temp + 58) = "矢量漂移报警阈值(°)"
            'Vector Drift Delay(s)
            GetName(Temp + 59) = "矢量漂移报警延时"
            'Vector Drift Type
            GetName(Temp + 60) = "矢量漂移报警类型"
            ' The delays occupy 61 to 74, with 69 left unwritten. 75 is also unwritten, and heavy
            ' loads 1 to 4 follow at 76 to 119, 11 entries each, in the same field order as the
            ' loop for loads 5 to 20.
            Temp = 61
            'Start Delay(s) 开机延时(s)
            GetName(Temp + 0) = "开机延时(s)"
            'Return Delay(s) 停机延时(s)
            GetName(Temp + 1) = "停机延时(s)"
            'Start Output Delay(s) 开机输出延时(s)
            GetName(Temp + 2) = "开机输出延时(s)"
            'Stop Output Delay(s) 停机输出延时(s)
            GetName(Temp + 3) = "停机输出延时(s)"
            'Start Wait Delay(s) 开机等待延时(s)
            GetName(Temp + 4) = "开机等待延时(s)"
            'Stop Wait Delay(s) 停机等待延时(s)
            GetName(Temp + 5) = "停机等待延时(s)"
            'Load Delay(s)带载稳定延时(s)
            GetName(Temp + 6) = "带载稳定延时(s)"
            'Transient Fault(s)瞬态故障延时(s)
            GetName(Temp + 7) = "瞬态故障延时(s)"
            'Alarm Start Delay 报警开机延时(s) 
            GetName(Temp + 9) = "报警开机延时(s)"
            'Trip and Start 触发开机延时(s)
            GetName(Temp + 10) = "触发开机延时(s)"
            'Alarm Stop Delay 报警停机延时(s)
            GetName(Temp + 11) = "报警停机延时(s)"
            'Trip and Stop Delay 触发停机延时(s)
            GetName(Temp + 12) = "触发停机延时(s)"
            'High Speed Cooling(s)高速散热延时(s)
            GetName(Temp + 13) = "高速散热延时(s)"
            '-------------------------------------------
            GetName(Temp + 15) = "重载1反馈类型选择"    'HL1 Ack Type
            GetName(Temp + 16) = "重载1询问信号选择"    'HL1 Ack Remote
            GetName(Temp + 17) = "重载1询问功率"    'HL1 Ack Power(kw)
            GetName(Temp + 18) = "重载1额定功率"    'HL1 Ack xergy(kvar)
            GetName(Temp + 19) = "重载1稳定延时"    'HL1 Ack Delay(S) 
            GetName(Temp + 20) = "重载1应答延时"    'HL1 Ack Delay(S)
            GetName(Temp + 21) = "重载1反馈失败时间"    'HL1 Ack Fail
            GetName(Temp + 22) = "重载1请求失败时间"    'HL1 Req Fail
            GetName(Temp + 23) = "重载1请求失败动作"    'HL1 Req Fail Act
            GetName(Temp + 24) = "重载1ID"    'HL1 ID
            GetName(Temp + 25) = "重载1优先级"    'HL1 Priority
            '-------------------------------------------
            GetName(Temp + 26) = "重载2反馈类型选择"   'HL2 Ack Type
            GetName(Temp + 27) = "重载2询问信号选择"    'HL2 Ack Remote
            GetName(Temp + 28) = "重载2询问功率"    'HL2 Ack power(kw)
            GetName(Temp + 29) = "重载2额定功率"    'HL2 Ack xergy(kvar)
            GetName(Temp + 30) = "重载2稳定延时"    'HL2 Ack Delay(S) 
            GetName(Temp + 31) = "重载2应答延时"    'HL2 Ack Delay(s)
            GetName(Temp + 32) = "重载2反馈失败时间"    'HL2 Ack Fail
            GetName(Temp + 33) = "重载2请求失败时间"    'HL2 Req Fail
            GetName(Temp + 34) = "重载2请求失败动作"    'HL2 Req Fail Act
            GetName(Temp + 35) = "重载2ID"    'HL2 ID
            GetName(Temp + 36) = "重载2优先级"    'HL2 Priority
            '-------------------------------------------
            GetName(Temp + 37) = "重载3反馈类型选择"    'HL3 Ack Type
            GetName(Temp + 38) = "重载3询问信号选择"    'HL3 Ack Remote
            GetName(Temp + 39) = "重载3询问功率"    'HL3 Ack Power(kw)
            GetName(Temp + 40) = "重载3额定功率"    'HL3 Ack xergy(kvar)
            GetName(Temp + 41) = "重载3稳定延时"    'HL3 Ack Delay(S) 
            GetName(Temp + 42) = "重载3应答延时"    'HL3 Ack Delay(s)
            GetName(Temp + 43) = "重载3反馈失败时间"    'HL3 Ack Fail
            GetName(Temp + 44) = "重载3请求失败时间"    'HL3 Req Fail
            GetName(Temp + 45) = "重载3请求失败动作"    'HL3 Req Fail Act
            GetName(Temp + 46) = "重载3ID"    'HL3 ID
            GetName(Temp + 47) = "重载3优先级"    'HL3 Priority
            '-------------------------------------------
            GetName(Temp + 48) = "重载4反馈类型选择"    'HL4 Ack Type
            GetName(Temp + 49) = "重载4询问信号选择"    'HL4 Ack Remote
            GetName(Temp + 50) = "重载4询问功率"    'HL4 Ack Power(kw)
            GetName(Temp + 51) = "重载4额定功率"    'HL4 Ack xergy(kvar)
            GetName(Temp + 52) = "重载4稳定延时"    'HL4 Ack Delay(S) 
            GetName(Temp + 53) = "重载4应答延时"    'HL4 Ack Delay(s)
            GetName(Temp + 54) = "重载4反馈失败时间"    'HL4 Ack Fail
            GetName(Temp + 55) = "重载4请求失败时间"    'HL4 Req Fail
            GetName(Temp + 56) = "重载4请求失败动作"    'HL4 Req Fail Act
            GetName(Temp + 57) = "重载4ID"    'HL4 ID
            GetName(Temp + 58) = "重载4优先级"    'HL4 Priority
            '-------------------------------------------
            Temp = 1259
            For k = 5 To 20
                ' Each heavy load from 5 to 20 takes 11 consecutive entries. Load 5 starts at
                ' 1259, load 6 at 1270, and load 20 at 1424, ending at 1434, one below the entry
                ' written at 1435.
                Temp = 1259 + (k - 5) * 11
                GetName(Temp + 0) = "重载" & k & "反馈类型选择"  'HL5 Ack Type
                GetName(Temp + 1) = "重载" & k & "询问信号选择"  'HL5 Ack Remote
                GetName(Temp + 2) = "重载" & k & "询问功率"  'HL5 Ack Power(kw)
                GetName(Temp + 3) = "重载" & k & "额定功率"  'HL5 Ack xergy(kvar)
                GetName(Temp + 4) = "重载" & k & "稳定延时"  'HL5 Ack Delay(S) 
                GetName(Temp + 5) = "重载" & k & "应答延时"  'HL5 Ack Delay(s)
                GetName(Temp + 6) = "重载" & k & "反馈失败时间"  'HL5 Ack Fail
                GetName(Temp + 7) = "重载" & k & "请求失败时间"  'HL5 Req Fail
                GetName(Temp + 8) = "重载" & k & "请求失败动作"  'HL5 Req Fail Act
                GetName(Temp + 9) = "重载" & k & "ID"    'HL5 ID
                GetName(Temp + 10) = "重载" & k & "优先级"   'HL5 Priority
            Next
            '-------------------------------------------
            Temp = 122
            'AC System
            GetName(Temp + 0) = "交流供电模式"
            'Rated Voltage(V)
            GetName(Temp + 1) = "额定电压(V)"
            'Loading Voltage(%)
            GetName(Temp + 2) = "带载电压百分比"
            'Crank Disconnect Voltage(%)
            GetName(Temp + 3) = "起动成功电压百分比"
            'Rated Frequency(Hz)
            GetName(Temp + 4) = "额定频率(Hz)"
            'Loading Frequency(Hz)
            GetName(Temp + 5) = "带载频率百分比"
            'Crank Disconnect Frequency(%)
            GetName(Temp + 6) = "起动成功频率百分比"
            'PT Fitted 电压互感器使能
            GetName(Temp + 7) = "电压互感器使能"
            'PT Primary(V) 
            GetName(Temp + 8) = "电压互感器初级电压(V)"
            'PT Secondary(V) 
            GetName(Temp + 9) = "电压互感器次级电压(V)"
            ' This uses the same 3 × 4 layout as the block at 5, based at 122 + 10. Over voltage
            ' takes 132 to 143, under voltage 144 to 155, over frequency 156 to 167 and under
            ' frequency 168 to 179. Reverse phase sequence then uses 184 and 187, leaving 180 to
            ' 183 and 185 to 186 unwritten.
            For k = 0 To 2
                'Over Voltage Enable 
                GetName(Temp + 10 + k * 4) = "过压报警使能" & (k + 1)
                'Over Voltage Value 
                GetName(Temp + 11 + k * 4) = "过压报警阈值百分比" & (k + 1)
                'Over Voltage Delay 
                GetName(Temp + 12 + k * 4) = "过压报警延时" & (k + 1) & "(s)"
                'Over Voltage Type 
                GetName(Temp + 13 + k * 4) = "过压报警类型" & (k + 1)
                'Under Voltage Enable 
                GetName(Temp + 22 + k * 4) = "欠压报警使能" & (k + 1)
                'Under Voltage Value
                GetName(Temp + 23 + k * 4) = "欠压报警阈值百分比" & (k + 1)
                'Under Voltage Delay
                GetName(Temp + 24 + k * 4) = "欠压报警延时" & (k + 1) & "(s)"
                'Under Voltage Type
                GetName(Temp + 25 + k * 4) = "欠压报警类型" & (k + 1)
                'Over Frequency Enable 
                GetName(Temp + 34 + k * 4) = "过频报警使能" & (k + 1)
                'Over Frequency Value
                GetName(Temp + 35 + k * 4) = "过频报警阈值百分比" & (k + 1)
                'Over Frequency Delay
                GetName(Temp + 36 + k * 4) = "过频报警延时" & (k + 1) & "(s)"
                'Over Frequency Type 
                GetName(Temp + 37 + k * 4) = "过频报警类型" & (k + 1)
                'Under Frequency Enable 
                GetName(Temp + 46 + k * 4) = "欠频报警使能" & (k + 1)
                'Under Frequency Value 
                GetName(Temp + 47 + k * 4) = "欠频报警阈值百分比" & (k + 1)
                'Under Frequency Delay
                GetName(Temp + 48 + k * 4) = "欠频报警延时" & (k + 1) & "(s)"
                'Under Frequency Type 
                GetName(Temp + 49 + k * 4) = "欠频报警类型" & (k + 1)
            Next
            'Reverse Phase Sequence Enable
            GetName(Temp + 62) = "逆相序报警使能"
            'Reverse Phase Sequence Type
            GetName(Temp + 65) = "逆相序报警类型"
            '-------------------------------------------
            Temp = 188
            'CT ratio
            GetName(Temp + 0) = "电流互感器变比"
            'Rated Current
            GetName(Temp + 1) = "额定电流"
            'Rated Power(kW)
            GetName(Temp + 2) = "额定有功功率"
            'Rated Power(kvar)
            GetName(Temp + 3) = "额定无功功率"
            '-------------------------------------------
            GetName(Temp + 56) = "重载询问功率设置1"  'HL1 Power(kw)
            ' These six heavy-load power names sit at 244 to 249 inside the block based at 188.
            ' Loss of excitation is before them at 240 to 243, and non-essential load follows at
            ' 250 to 258.
            GetName(Temp + 57) = "重载询问额定功率设置1"  'HL1 Power(kvar)
            GetName(Temp + 58) = "重载询问功率设置2"  'HL2 Power(kw)
            GetName(Temp + 59) = "重载询问额定功率设置2"  'HL2 Power(kvar)
            GetName(Temp + 60) = "重载询问功率设置3"  'HL3 Power(kw)
            GetName(Temp + 61) = "重载询问额定功率设置3"  'HL3 Power(kvar)
            '-------------------------------------------
            For k = 0 To 3
                'Over Current Enable
                GetName(Temp + 4 + k * 4) = "过流报警使能" & (k + 1)
                'Over Current Value
                GetName(Temp + 5 + k * 4) = "过流报警阈值百分比" & (k + 1)
                'Over Current Delay
                GetName(Temp + 6 + k * 4) = "过流报警延时" & (k + 1) & "(s)"
                'Over Current Type
                GetName(Temp + 7 + k * 4) = "过流报警类型" & (k + 1)
            Next
            '-------------------------------------------
            For k = 0 To 1
                'Over Current Fast Enable 
                GetName(Temp + 20 + k * 4) = "快速过流报警使能" & (k + 1)
                'Over Current Fast Value 
                GetName(Temp + 21 + k * 4) = "快速过流报警阈值百分比" & (k + 1)
                'Over Current Fast Delay 
                GetName(Temp + 22 + k * 4) = "快速过流报警延时" & (k + 1) & "(s)"
                'Over Current Fast Type 
                GetName(Temp + 23 + k * 4) = "快速过流报警类型" & (k + 1)
            Next
            '-------------------------------------------
            For k = 0 To 1
                'Over Power Enable
                GetName(Temp + 28 + (k) * 4) = "过功率报警使能" & (k + 1)
                'Over Power Value
                GetName(Temp + 29 + (k) * 4) = "过功率报警阈值百分比" & (k + 1)
                'Over Power Delay
                GetName(Temp + 30 + (k) * 4) = "过功率报警延时" & (k + 1) & "(s)"
                'Over Power Type
                GetName(Temp + 31 + (k) * 4) = "过功率报警类型" & (k + 1)
                'Reverse Power Enable
                GetName(Temp + 36 + k * 4) = "逆功率报警使能" & (k + 1)
                'Reverse Power Value 
                GetName(Temp + 37 + k * 4) = "逆功率报警阈值百分比" & (k + 1)
                'Reverse Power Delay 
                GetName(Temp + 38 + k * 4) = "逆功率报警延时" & (k + 1) & "(s)"
                'Reverse Power Type 
                GetName(Temp + 39 + k * 4) = "逆功率报警类型" & (k + 1)
            Next
            'Zero Current Enable
            GetName(Temp + 44) = "零序电流报警使能"
            'Zero Current Value
            GetName(Temp + 45) = "零序电流报警阈值百分比"
            'Zero Current Delay(s)
            GetName(Temp + 46) = "零序电流报警延时(s)"
            'Zero Current Type 
            GetName(Temp + 47) = "零序电流报警类型"
            'Current unbalance Enable
            GetName(Temp + 48) = "不平衡电流报警使能"
            'Current unbalance Value
            GetName(Temp + 49) = "不平衡电流报警阈值百分比"
            'Current unbalance Delay(s)
            GetName(Temp + 50) = "不平衡电流报警延时(s)"
            'Current unbalance Type 
            GetName(Temp + 51) = "不平衡电流报警类型"
            '---------------------------------------------------------------
            'Excition Enable
            GetName(Temp + 52) = "失磁报警使能"
            'Loss Excition Value
            GetName(Temp + 53) = "失磁报警阈值百分比"
            'Loss Excition Delay(s)
            GetName(Temp + 54) = "失磁报警延时(s)"
            'Loss Excition Type 
            GetName(Temp + 55) = "失磁报警类型"
            '-------------------------------------------------------
            For k = 0 To 2
                'Non Essential Load Enable
                GetName(Temp + 62 + k * 3) = "非重要负载脱扣报警使能" & k + 1
                'Non Essential Load Value
                GetName(Temp + 63 + k * 3) = "非重要负载脱扣报警阈值百分比" & k + 1
                'Non Essential Load Delay(s)
                GetName(Temp + 64 + k * 3) = "非重要负载脱扣报警延时" & k + 1 & "(s)"
                'Current Shedding Enable
                GetName(1067 + k * 3) = "非重要负载" & k + 1 & "电流脱扣使能"
                'Current Shedding Setting
                GetName(1068 + k * 3) = "非重要负载" & k + 1 & "电流脱扣设置值"
                'Current Shedding Delay(s)
                GetName(1069 + k * 3) = "非重要负载电流脱扣延时值" & k + 1 & "(s)"
            Next
            'Intercpution
            Temp = 259
            'Close Time(s)
            GetName(Temp + 0) = "合闸时间(s)"
            'Open Time(s)
            GetName(Temp + 1) = "分闸时间(s)"
            'Reserved A
            GetName(Temp + 2) = "保留"
            'Reserved B
            GetName(Temp + 3) = "保留"
            'Reserved C
            GetName(Temp + 4) = "保留"
            ' This block covers indices 264 to 289. The first eight hold module, password and
            ' supply settings; Temp + 5 to 7 are written further down, and statement order does
            ' not matter because no index is written twice. Then come three entries per expansion
            ' module (enable, fail delay, alarm type): DIN16-1 at 272 to 274 through LA16-2 at 287
            ' to 289.
            Temp = 264
            '"Power On Mode "
            GetName(Temp + 0) = "模块上电模式"
            'Slave ID
            GetName(Temp + 1) = "模块地址"
            'Language
            GetName(Temp + 2) = "语言选择"
            'Password
            GetName(Temp + 3) = "口令设置"
            'Start Mode
            GetName(Temp + 4) = "远程监视模式"
            GetName(Temp + 8) = "DIN16-1使能"                'DIN16-1
            GetName(Temp + 9) = "DIN16-1通讯失败延时(s)"
            GetName(Temp + 10) = "DIN16-1通讯失败报警类型"
            GetName(Temp + 11) = "DIN16-2使能"               'DIN16-2
            GetName(Temp + 12) = "DIN16-2通讯失败延时(s)"
            GetName(Temp + 13) = "DIN16-2通讯失败报警类型"
            GetName(Temp + 14) = "DOUT16-1使能"              'DOUT16-1
            GetName(Temp + 15) = "DOUT16-1通讯失败延时(s)"
            GetName(Temp + 16) = "DOUT16-1通讯失败报警类型"
            GetName(Temp + 17) = "DOUT16-2使能"             'DOUT16-2
            GetName(Temp + 18) = "DOUT16-2通讯失败延时(s)"
            GetName(Temp + 19) = "DOUT16-2通讯失败报警类型"
            GetName(Temp + 20) = "LA16-1使能"               'LA16-1
            GetName(Temp + 21) = "LA16-1通讯失败延时(s)"
            GetName(Temp + 22) = "LA16-1通讯失败报警类型"
            GetName(Temp + 23) = "LA16-2使能"            'LA16-2
            GetName(Temp + 24) = "LA16-2通讯失败延时(s)"
            GetName(Temp + 25) = "LA16-2通讯失败报警类型"
            'Rated Voltage(V)
            GetName(Temp + 5) = "额定电源电压(V)"
            'Over Voltage Value
            GetName(Temp + 6) = "电源过压阈值百分比"
            'Under Voltage Value
            GetName(Temp + 7) = "电源欠压阈值百分比"
            '-------------------------------------------
            'Application
            Temp = 290
            ' Only 290 is written here. 291 to 310 stay Nothing, and the on-board inputs begin at
            ' 311.
            GetName(Temp + 0) = "机旁模块类型"
            '-------------------------------------------
            '数字输入设置
            Temp = 311
            '数字输入包括15个设置
            For k = 1 To 12
                '数字输入口1 Input 1 Setting 
                GetName(Temp + 0) = "开关量输入口" & k & "设置"   'A
                '数字输入口1有效类型 Input 1 valid type
                GetName(Temp + 1) = "开关量输入口" & k & "有效类型"  'A
                '数字输入口1有效范围  Input 1 valid range
                GetName(Temp + 2) = "开关量输入口" & k & "有效范围"  'A
                '数字输入口1有效动作  Input 1 valid act
                GetName(Temp + 3) = "开关量输入口" & k & "有效动作"  'A
                '数字输入口1设置延时  Input 1 input delay(s)
                GetName(Temp + 4) = "开关量输入口" & k & "输入延时(s)"  'A
                '字符串1  Input 1 Str
                GetName(Temp + 5) = "字符串1"   'A
                '字符串2  Input 2 Str
                GetName(Temp + 6) = "字符串2"   'A
                '字符串3 Input 3 Str
                GetName(Temp + 7) = "字符串3"   'A
                '字符串4  Input 4 Str
                GetName(Temp + 8) = "字符串4"   'A
                '字符串5  Input 5 Str
                GetName(Temp + 9) = "字符串5"   'A
                '字符串6  Input 6 Str
                GetName(Temp + 10) = "字符串6"  'A
                '字符串7  Input 7 Str
                GetName(Temp + 11) = "字符串7" 'A
                '字符串8   Input 8 Str
                GetName(Temp + 12) = "字符串8"  'A
                '字符串9    Input 9 Str
                GetName(Temp + 13) = "字符串9" 'A
                '字符串10  Input 10 Str
                GetName(Temp + 14) = "字符串10"  'A
                ' Each on-board input reserves 15 entries, five settings then ten string slots, so
                ' input k starts at 311 + (k − 1) × 15 and input 12 ends at 490. The string names
                ' carry no input number and repeat for every input.
                Temp = Temp + 15
            Next
            '数字输出包括4个设置
            For k = 1 To 15
                '数字输出口1有效类型  Output 1 valid type
                GetName(Temp + 0) = "开关量输出口" & k & "有效类型"  'A
                '数字输出口1设置   Output 1 Setting
                GetName(Temp + 1) = "开关量输出口" & k & "设置"   'A
                GetName(Temp + 2) = "保留"   'A
                GetName(Temp + 3) = "保留"   'A
                ' Outputs take four entries each from 491, type before setting. Output 15 ends at
                ' 550, so the next block starts at Temp = 551.
                Temp = Temp + 4
            Next
            '-------------------------------------------
            'Generating
            GetName(Temp + 0) = "不带电母排电压" 'Bus Voltage Low(%)
            ' Temp is 551 here. The synchronisation, governor, AVR, load sharing and scheduling
            ' names below fill 551 to 644.
            GetName(Temp + 1) = "同步电压差"     'sysr v
            GetName(Temp + 2) = "同步正频差"     'sysr f+
            GetName(Temp + 3) = "同步负频差"     'sysr f-
            GetName(Temp + 4) = "同步相角差"     'sysr a
            GetName(Temp + 5) = "滑动差频"     'sysr slip
            '-------------------------------------------
            GetName(Temp + 6) = "调速板接口类型"  'OIL Interface Type
            GetName(Temp + 7) = "GOV电压输出中心"  'OIL Volt center
            GetName(Temp + 8) = "GOV电压输出范围"  'OIL Volt range 
            GetName(Temp + 9) = "调速输出反选择"  'OIL Control Direction
            GetName(Temp + 10) = "同步频率增益"  'OIL K g
            GetName(Temp + 11) = "同步频率稳定度"  'OIL K t
            GetName(Temp + 12) = "有功功率负载增益"  'OIL K load
            GetName(Temp + 13) = "有功功率负载稳定度"  'OIL K bias
            '-------------------------------------------
            GetName(Temp + 14) = "调压板接口类型"  'AVRInterface Type
            GetName(Temp + 15) = "AVR电压输出中心"  'AVRVolt center
            GetName(Temp + 16) = "AVR电压输出范围"  'AVRVolt range 
            GetName(Temp + 17) = "调压输出反选择"  'AVRControl Direction
            GetName(Temp + 18) = "同步电压增益"  'AVRK g
            GetName(Temp + 19) = "同步电压稳定度"  'AVRK t
            GetName(Temp + 20) = "无功功率负载增益"  'AVRK load
            GetName(Temp + 21) = "无功功率负载稳定度"  'AVRK bias
            '-------------------------------------------
            GetName(Temp + 22) = "同步频率继电器不工作区"  'OIL dbnd
            GetName(Temp + 23) = "同步频率继电器增益"    'OIL k g rly
            GetName(Temp + 24) = "同步频率继电器稳定"    ' OIL k t rly
            GetName(Temp + 25) = "同步频率继电器响应"    ' OIL trate rly
            '-------------------------------------------
            GetName(Temp + 26) = "有功功率继电器不工作区"    ' OIL dbnd load
            GetName(Temp + 27) = "有功功率继电器增益"    ' OIL k load rly
            GetName(Temp + 28) = "有功功率继电器稳定"    ' OIL k bias rly
            GetName(Temp + 29) = "有功功率继电器响应"    ' OIL trate load rly
            '-------------------------------------------
            GetName(Temp + 30) = "同步电压继电器不工作区"    ' AVRdbnd
            GetName(Temp + 31) = "同步电压继电器增益"    ' AVR k g rly
            GetName(Temp + 32) = "同步电压继电器稳定"    ' AVR k t rly
            GetName(Temp + 33) = "同步电压继电器响应"    '  AVR trate rly
            '-------------------------------------------
            GetName(Temp + 34) = "无功功率继电器不工作区"    ' AVR dbnd load
            GetName(Temp + 35) = "无功功率继电器增益"    ' AVR k load rly
            GetName(Temp + 36) = "无功功率继电器稳定"    ' AVR k bias rly
            GetName(Temp + 37) = "无功功率继电器响应"    ' AVR trate load rly
            GetName(Temp + 38) = "调速输出装载类型"    'OIL Load Type
            GetName(Temp + 39) = "调压输出装载类型"    'AVR Load Type
            '-------------------------------------------
            GetName(Temp + 40) = "最小带载百分比"    'Min Load %
            GetName(Temp + 41) = "保留41"
            '-------------------------------------------
            GetName(Temp + 42) = "循环开机运行周期"    'Cycle Running Time
            GetName(Temp + 43) = "发电机组带载斜率"     'Slope
            GetName(Temp + 44) = "未能同步时间"    ' Fail-to-Synchronize
            GetName(Temp + 45) = "未能同步报警动作"    ' Fail-to-Synch Act.
            GetName(Temp + 46) = "保留46"
            '-------------------------------------------
            GetName(Temp + 47) = "调度其它发电机组开机的最大负载百分比"    'Other Sets Start Pwr > %
            GetName(Temp + 48) = "调度其它发电机组停机的最小负载百分比"     '  Other Sets Stop Pwr < %
            GetName(Temp + 49) = "多机通讯数量"    ' TTL Global Modules in System
            GetName(Temp + 50) = "多机通讯太少报警动作"    ' Too Few Alive
            GetName(Temp + 51) = "保留51"
            GetName(Temp + 52) = "负载并联输出功率百分比"    ' Shared Load Max Pwr %
            GetName(Temp + 53) = "无功功率与功率因数控制设置"    ' KVAR/PF Control
            GetName(Temp + 54) = "无功功率与功率因数控制幅值"    '  KVAR/PF Control Setpoint
            '-------------------------------------------
            GetName(Temp + 55) = "发电容量不足报警延时"    'Capa Shortaga Delay(s)
            GetName(Temp + 56) = "发电容量不足报警动作"    'Capa ShortageAct.
            GetName(Temp + 57) = "保留57"
            '-------------------------------------------
            GetName(Temp + 58) = "MSC通信波特率" 'bsp
            GetName(Temp + 59) = "模块ID"
            GetName(Temp + 60) = "模块优先级"
            GetName(Temp + 61) = "满负荷有功功率" 'Alarm Over power setpoint
            GetName(Temp + 62) = "满负荷无功功率" 'Alarm Over power setpoint
            GetName(Temp + 63) = "带载斜率延时点"
            GetName(Temp + 64) = "带载斜率延时"
            '-------------------------------------------
            GetName(Temp + 65) = "频率输入调整频率范围"    'Frequency Input Adjust Span(Hz)
            GetName(Temp + 66) = "频率输入调整有功功率范围"    ' Frequency Input Adjust Span(kw)
            GetName(Temp + 67) = "频率调整范围最小值"    ' Frequency Range Low
            GetName(Temp + 68) = "频率调整范围最大值"    ' Frequency Range High
            '-------------------------------------------
            GetName(Temp + 69) = "电压输入调整电压范围"    'Voltage Input Adjust Span(V)
            GetName(Temp + 70) = "电压输入调整无功功率范围"    ' Voltage Input Adjust Span(kvar)
            GetName(Temp + 71) = "电压调整输入范围最小值"    ' Voltage Range Low
            GetName(Temp + 72) = "电压调整输入范围最大值"    ' Voltage Range High
            GetName(Temp + 73) = "负载有功均分百分比"    'KW Load Sharing
            GetName(Temp + 74) = "负载无功均分百分比"    'KVAR Load Sharing
            GetName(Temp + 75) = "同步相位补偿"     'Syn Phase Compensation
            GetName(Temp + 76) = "GOVSW1补偿"    'GOVSW1 Compensation
            GetName(Temp + 77) = "负载有功反馈系数"    'KW Load FeedBack Rate
            GetName(Temp + 78) = "负载无功反馈系数"    'KVAR Load FeedBack Rate
            GetName(Temp + 79) = "保留运行机组数"
            GetName(Temp + 80) = "母排失电开机运行时间"    'Dead Bus Run Timer
            GetName(Temp + 81) = "母排失电开机总数"    'Dead Bus start
            GetName(Temp + 82) = "禁止全船失电使能"    'Disable All Dead Ship
            ' Temp + 83, index 634, is not written in this block, so it stays Nothing.
            GetName(Temp + 84) = "调度开机模式"    'Start Mode
            GetName(Temp + 85) = "调度其它发电机组开机的剩余功率"    'Other Sets Start Rem
            GetName(Temp + 86) = "调度其它发电机组停机的剩余功率"    'Other Sets Stop Rem
            GetName(Temp + 87) = "调度其它发电机组开机的剩余功率延时"    'OtherSets Start Delay
            GetName(Temp + 88) = "调度其它发电机组停机的剩余功率延时"    'Other Sets Stop Delay
            GetName(Temp + 89) = "延时优先级动作"    'DelayPriorityAct
            GetName(Temp + 90) = "最高优先级使能"    'Disable Top Priority(Load Shedding)
            GetName(Temp + 91) = "系统模式切换"     '  Change System Mode
            ' The RS485 entries at 643 and 644 are the last of this block.
            GetName(Temp + 92) = "RS485通讯速率"    'RS485 Baud
            GetName(Temp + 93) = "RS485通讯停止位"    'RS485 Parity Stop
            ' Temp jumps to 651, leaving 645 to 650 unwritten. The expansion modules follow, with
            ' 16 inputs × 5 entries per DIN16 module, then 16 × 4 per DOUT16 and LA16 module.
            Temp = Temp + 100
            For k = 1 To 16
                GetName(Temp + 0) = "DIN16-1开关量输入口" & k & "设置"   'A
                GetName(Temp + 1) = "DIN16-1开关量输入口" & k & "有效类型"   'A
                GetName(Temp + 2) = "DIN16-1开关量输入口" & k & "有效范围"   'A
                GetName(Temp + 3) = "DIN16-1开关量输入口" & k & "有效动作"   'A
                GetName(Temp + 4) = "DIN16-1开关量输入口" & k & "输入延时(s)"  'A
                ' DIN16-1 input k starts at 651 + (k − 1) × 5. This block ends at 730, and DIN16-2
                ' runs from 731 to 810.
                Temp = Temp + 5
            Next
            For k = 1 To 16
                GetName(Temp + 0) = "DIN16-2开关量输入口" & k & "设置"   'A
                GetName(Temp + 1) = "DIN16-2开关量输入口" & k & "有效类型"   'A
                GetName(Temp + 2) = "DIN16-2开关量输入口" & k & "有效范围"   'A
                GetName(Temp + 3) = "DIN16-2开关量输入口" & k & "有效动作"   'A
                GetName(Temp + 4) = "DIN16-2开关量输入口" & k & "输入延时(s)"  'A
                Temp = Temp + 5
            Next
            '数字输出包括4个设置
            For k = 1 To 16
                '数字输出口1有效类型  Output 1 valid type
                GetName(Temp + 1) = "DOUT16-1开关量输出口" & k & "设置"   'A
                ' Type goes at +0 and setting at +1, the same order as the on-board outputs. The
                ' statement order does not matter because the indices differ. DOUT16-1 fills 811
                ' to 874 and DOUT16-2 fills 875 to 938.
                GetName(Temp + 0) = "DOUT16-1开关量输出口" & k & "有效类型"   'A
                GetName(Temp + 2) = "保留"   'A
                GetName(Temp + 3) = "保留"   'A
                Temp = Temp + 4
            Next
            '数字输出包括4个设置
            For k = 1 To 16
                '数字输出口1有效类型  Output 1 valid type
                GetName(Temp + 1) = "DOUT16-2开关量输出口" & k & "设置"   'A
                GetName(Temp + 0) = "DOUT16-2开关量输出口" & k & "有效类型"   'A
                GetName(Temp + 2) = "保留"   'A
                GetName(Temp + 3) = "保留"   'A
                Temp = Temp + 4
            Next
            '数字输出包括4个设置
            For k = 1 To 16
                '数字输出口1有效类型  Output 1 valid type
                GetName(Temp + 1) = "LA16-1灯输出" & k & "设置"   'A
                ' LA16-1 fills 939 to 1002 and LA16-2 fills 1003 to 1066, with +2 holding the lamp
                ' colour name.
                GetName(Temp + 0) = "LA16-1灯输出" & k & "有效类型"   'A
                GetName(Temp + 2) = "灯颜色"   'A
                GetName(Temp + 3) = "保留"   'A
                Temp = Temp + 4
            Next
            '数字输出包括4个设置
            For k = 1 To 16
                '数字输出口1有效类型  Output 1 valid type
                GetName(Temp + 1) = "LA16-2灯输出" & k & "设置"   'A
                GetName(Temp + 0) = "LA16-2灯输出" & k & "有效类型"   'A
                GetName(Temp + 2) = "灯颜色"   'A
                GetName(Temp + 3) = "保留"   'A
                ' After this loop Temp is 1067, which is 651 plus 2 × 80 input entries plus 4 × 64
                ' output and lamp entries. The current-shedding names use literal indices 1067 to
                ' 1075, right after this range, and they are written earlier in this branch.
                ' Growing any expansion block here would therefore overwrite them.
                Temp = Temp + 4
            Next
            ' Labels restart at a fixed 2213, whatever Temp held before. IXVAVIK inputs take 2213 to
            ' 2222, then six 16-entry blocks run from 2223 to 2318, and 2319 to 2504 stay Nothing.
            Temp = 2213
            For k = 0 To 9
                ' In VB, + binds tighter than &, so k + 1 is summed before it is joined. For k = 0
                ' the text ends in 1, not "01".
                GetName(Temp + 0 + k) = "TALDAVEX6开关量输入口" & k + 1 & "字符串"   'A
            Next
            For k = 0 To 15
                GetName(Temp + 10 + k) = "DIN16-1开关量输入口" & k + 1 & "字符串"   'A
                GetName(Temp + 26 + k) = "DIN16-2开关量输入口" & k + 1 & "字符串"   'A
                GetName(Temp + 42 + k) = "DOUT16-1继电器输出口" & k + 1 & "字符串"   'A
                GetName(Temp + 58 + k) = "DOUT16-2继电器输出口" & k + 1 & "字符串"   'A
                GetName(Temp + 74 + k) = "LA16-1灯输出" & k + 1 & "字符串"   'A
                GetName(Temp + 90 + k) = "LA16-2灯输出" & k + 1 & "字符串"   'A
            Next
            ' This runs after the loop for heavy loads 5 to 20, so it replaces the name that loop
            ' put at 1259 for heavy load 5.
            GetName(1259) = "重载1"   'A
            ' 1435 sits directly after the last heavy load entry at 1434. Entries 1436 to 1572 and
            ' 1575 to 1711 stay Nothing, and 1573 and 1712 name users 1 and 2.
            GetName(1435) = "密码1"  'A
            GetName(1573) = "用户1"  'A
            GetName(1574) = "密码2"  'A
            GetName(1712) = "用户2"  'A
            ' Only the first and last of the 501 user protocol entries are named. 1713 + 500 =
            ' 2212, one below where the labels start at 2213, and 1714 to 2211 stay Nothing.
            GetName(1713) = "用户自定义协议0"  'A
            GetName(2212) = "用户自定义协议500"  'A
        ElseIf InitValue(1) = 1 Then '如果n_r 是英文
            'Rated Voltage(V)
            GetName(Temp + 0) = "Rated Voltage(V)"
            'Rated Frequency(Hz)
            GetName(Temp + 1) = "Rated Frequency(Hz)"
            'PT Fitted 电压互感器使能
            GetName(Temp + 2) = "PT Fitted"
            'PT Primary(V) 
            GetName(Temp + 3) = "PT Primary(V)"
            'PT Secondary(V) 
            GetName(Temp + 4) = "PT Secondary(V)"
            For k = 0 To 2
                'Over Voltage Enable 
                GetName(Temp + 5 + k * 4) = "Over Voltage Enable " & (k + 1)
                'Over Voltage Value 
                GetName(Temp + 6 + k * 4) = "Over Voltage Value " & (k + 1)
                'Over Voltage Delay
                GetName(Temp + 7 + k * 4) = "Over Voltage Delay" & (k + 1) & "(s)"
                'Over Voltage Type 
                GetName(Temp + 8 + k * 4) = "Over Voltage Type " & (k + 1)
                'Under Voltage Enable 
                GetName(Temp + 17 + k * 4) = "Under Voltage Enable " & (k + 1)
                'Under Voltage Value
                GetName(Temp + 18 + k * 4) = "Under Voltage Value " & (k + 1)
                'Under Voltage Delay
                GetName(Temp + 19 + k * 4) = "Under Voltage Delay" & (k + 1) & "(s)"
                'Under Voltage Type
                GetName(Temp + 20 + k * 4) = "Under Voltage Type " & (k + 1)
                'Over Frequency Enable 
                GetName(Temp + 29 + k * 4) = "Over Frequency Enable " & (k + 1)
                'Over Frequency Value
                GetName(Temp + 30 + k * 4) = "Over Frequency Value " & (k + 1)
                'Over Frequency Delay 
                GetName(Temp + 31 + k * 4) = "Over Frequency Delay" & (k + 1) & "(s)"
                'Over Frequency Type 
                GetName(Temp + 32 + k * 4) = "Over Frequency Type " & (k + 1)
                'Under Frequency Enable 
                GetName(Temp + 41 + k * 4) = "Under Frequency Enable " & (k + 1)
                'Under Frequency Value 
                GetName(Temp + 42 + k * 4) = "Under Frequency Value " & (k + 1)
                'Under Frequency Delay 
                GetName(Temp + 43 + k * 4) = "Under Frequency Delay" & (k + 1) & "(s)"
                'Under Frequency Type 
                GetName(Temp + 44 + k * 4) = "Under Frequency Type " & (k + 1)
            Next
            'Frequency Rate Of Change Enable
            GetName(Temp + 53) = "Frequency Rate Of Change Enable"
            'Frequency Rate Of Change Value(Hz/s)
            GetName(Temp + 54) = "Frequency Rate Of Change Value(Hz/s)"
            'Frequency Rate Of Change Delay(s)
            GetName(Temp + 55) = "Frequency Rate Of Change Delay(s)"
            'Frequency Rate Of Change Type
            GetName(Temp + 56) = "Frequency Rate Of Change Type"
            'Vector Drift Enable
            GetName(Temp + 57) = "Vector Drift Enable"
            'Vector Drift Value(°)
            GetName(Temp + 58) = "Vector Drift Value(°)"
            'Vector Drift Delay(s)
            GetName(Temp + 59) = "Vector Drift Delay(s)"
            'Vector Drift Type
            GetName(Temp + 60) = "Vector Drift Type"
            ' Temp is still 0 from the start of the sub, so this sets it to 61, the same base the
            ' Chinese branch assigns directly.
            Temp = Temp + 61
            'Start Delay(s)
            GetName(Temp + 0) = "Start Delay(s)"
            'Return Delay(s)
            GetName(Temp + 1) = "Return Delay(s)"
            'Start Output Delay(s)
            GetName(Temp + 2) = "Start Output Delay(s)"
            'Stop Output Delay(s)
            GetName(Temp + 3) = "Stop Output Delay(s)"
            'Start Wait Delay(s)
            GetName(Temp + 4) = "Start Wait Delay(s)"
            'Stop Wait Delay(s)
            GetName(Temp + 5) = "Stop Wait Delay(s)"
            'Load Delay(s)
            GetName(Temp + 6) = "Load Delay(s)"
            'Transient Fault(s)
            GetName(Temp + 7) = "Transient Fault(s)"
            'OverLoad Ack(s)
            GetName(Temp + 20) = "OverLoad Ack(s)"
            ' This moves Temp from 61 to 122, the AC system base. In between, this branch writes
            ' only 61 to 68 and 81.
            Temp = Temp + 61
            'AC System
            GetName(Temp + 0) = "AC System"
            'Rated Voltage(V)
            GetName(Temp + 1) = "Rated Voltage(V)"
            'Loading Voltage(%)
            GetName(Temp + 2) = "Loading Voltage(V)"
            'Crank Disconnect Voltage(%)
            GetName(Temp + 3) = "Crank Disconnect Voltage(%)"
            'Rated Frequency(Hz)
            GetName(Temp + 4) = "Rated Frequency(Hz)"
            'Loading Frequency(Hz)
            GetName(Temp + 5) = "Loading Frequency(Hz)"
            'Crank Disconnect Frequency(%)
            GetName(Temp + 6) = "Crank Disconnect Frequency(%)"
            'PT Fitted 电压互感器使能
            GetName(Temp + 7) = "PT Fitted Enable"
            'PT Primary(V) 
            GetName(Temp + 8) = "PT Primary(V)"
            'PT Secondary(V) 
            GetName(Temp + 9) = "PT Secondary(V)"
            ' This uses the same 3 × 4 layout at 132 to 179, then reverse phase sequence at 184
            ' and 187.
            For k = 0 To 2
                'Over Voltage Enable 
                GetName(Temp + 10 + k * 4) = "Over Voltage Enable " & (k + 1)
                'Over Voltage Value 
                GetName(Temp + 11 + k * 4) = "Over Voltage Value " & (k + 1)
                'Over Voltage Delay 
                GetName(Temp + 12 + k * 4) = "Over Voltage Delay" & (k + 1) & "(s)"
                'Over Voltage Type 
                GetName(Temp + 13 + k * 4) = "Over Voltage Type " & (k + 1)
                'Under Voltage Enable 
                GetName(Temp + 22 + k * 4) = "Under Voltage Enable " & (k + 1)
                'Under Voltage Value
                GetName(Temp + 23 + k * 4) = "Under Voltage Value " & (k + 1)
                'Under Voltage Delay
                GetName(Temp + 24 + k * 4) = "Under Voltage Delay" & (k + 1) & "(s)"
                'Under Voltage Type
                GetName(Temp + 25 + k * 4) = "Under Voltage Type " & (k + 1)
                'Over Frequency Enable 
                GetName(Temp + 34 + k * 4) = "Over Frequency Enable " & (k + 1)
                'Over Frequency Value
                GetName(Temp + 35 + k * 4) = "Over Frequency Value " & (k + 1)
                'Over Frequency Delay
                GetName(Temp + 36 + k * 4) = "Over Frequency Delay" & (k + 1) & "(s)"
                'Over Frequency Type 
                GetName(Temp + 37 + k * 4) = "Over Frequency Type " & (k + 1)
                'Under Frequency Enable 
                GetName(Temp + 46 + k * 4) = "Under Frequency Enable " & (k + 1)
                'Under Frequency Value 
                GetName(Temp + 47 + k * 4) = "Under Frequency Value " & (k + 1)
                'Under Frequency Delay
                GetName(Temp + 48 + k * 4) = "Under Frequency Delay" & (k + 1) & "(s)"
                'Under Frequency Type 
                GetName(Temp + 49 + k * 4) = "Under Frequency Type " & (k + 1)
            Next
            'Reverse Phase Sequence Enable
            GetName(Temp + 62) = "Reverse Phase Sequence Enable"
            'Reverse Phase Sequence Type
            GetName(Temp + 65) = "Reverse Phase Sequence Type"
            ' 122 + 66 = 188, the base for current and power settings.
            Temp = Temp + 66
            'CT ratio
            GetName(Temp + 0) = "CT ratio"
            'Rated Current
            GetName(Temp + 1) = "Rated Current"
            'Rated Power(kW)
            GetName(Temp + 2) = "Rated Power(kW)"
            'Rated Power(kvar)
            GetName(Temp + 3) = "Rated Power(kvar)"
            ' Over current stages 1 to 4 go at 192 to 207. This branch writes nothing at 208 to
            ' 215.
            For k = 0 To 3
                'Over Current Enable
                GetName(Temp + 4 + k * 4) = "Over Current Enable " & (k + 1)
                'Over Current Value
                GetName(Temp + 5 + k * 4) = "Over Current Value " & (k + 1)
                'Over Current Delay
                GetName(Temp + 6 + k * 4) = "Over Current Delay" & (k + 1) & "(s)"
                'Over Current Type
                GetName(Temp + 7 + k * 4) = "Over Current Type " & (k + 1)
            Next
            For k = 0 To 1
                'Over Power Enable
                GetName(Temp + 28 + (k) * 4) = "Over Power Enable " & (k + 1)
                'Over Power Value
                GetName(Temp + 29 + (k) * 4) = "Over Power Value " & (k + 1)
                'Over Power Delay
                GetName(Temp + 30 + (k) * 4) = "Over Power Delay" & (k + 1) & "(s)"
                'Over Power Type
                GetName(Temp + 31 + (k) * 4) = "Over Power Type " & (k + 1)
                'Reverse Power Enable
                GetName(Temp + 36 + k * 4) = "Reverse Power Enable " & (k + 1)
                'Reverse Power Value 
                GetName(Temp + 37 + k * 4) = "Reverse Power Value " & (k + 1)
                'Reverse Power Delay 
                GetName(Temp + 38 + k * 4) = "Reverse Power Delay" & (k + 1) & "(s)"
                'Reverse Power Type 
                GetName(Temp + 39 + k * 4) = "Reverse Power Type " & (k + 1)
            Next
            'Zero Current Enable
            GetName(Temp + 44) = "Zero Current Enable"
            'Zero Current Value
            GetName(Temp + 45) = "Zero Current Value"
            'Zero Current Delay(s)
            GetName(Temp + 46) = "Zero Current Delay(s)"
            'Zero Current Type 
            GetName(Temp + 47) = "Zero Current Type"
            'Current unbalance Enable
            GetName(Temp + 48) = "Current unbalance Enable"
            'Current unbalance Value
            GetName(Temp + 49) = "Current unbalance Value"
            'Current unbalance Delay(s)
            GetName(Temp + 50) = "Current unbalance Delay(s)"
            'Current unbalance Type 
            GetName(Temp + 51) = "Current unbalance Type"
            'Excition Enable
            GetName(Temp + 52) = "Loss Excition Enable"
            'Loss Excition Value
            GetName(Temp + 53) = "Loss Excition Value"
            'Loss Excition Delay(s)
            GetName(Temp + 54) = "Loss Excition Delay(s)"
            'Loss Excition Type 
            GetName(Temp + 55) = "Loss Excition Type"
            ' These sit at 244 to 249, the same indices as the heavy-load power names in the
            ' Chinese branch.
            GetName(Temp + 56) = "Heavy Load1 Power"
            GetName(Temp + 57) = "Heavy Load1 Rated Power"
            GetName(Temp + 58) = "Heavy Load2 Power"
            GetName(Temp + 59) = "Heavy Load2 Rated Power"
            GetName(Temp + 60) = "Heavy Load3 Power"
            GetName(Temp + 61) = "Heavy Load3 Rated Power"
            ' Non-essential load takes 250 to 258, three entries per stage. This branch does not
            ' write 1067 to 1075.
            For k = 0 To 2
                'Non Essential Load Enable
                GetName(Temp + 62 + k * 3) = "Non Essential Load Enable" & (k + 1)
                'Non Essential Load Value
                GetName(Temp + 63 + k * 3) = "Non Essential Load Value " & (k + 1)
                'Non Essential Load Delay(s)
                GetName(Temp + 64 + k * 3) = "Non Essential Load Delay" & (k + 1) & "(s)"
            Next
            ' 188 + 71 = 259, the base for close and open times.
            Temp = Temp + 71
            'Close Time(s)
            GetName(Temp + 0) = "Close Time(s)"
            'Open Time(s)
            GetName(Temp + 1) = "Open Time(s)"
            'Reserved A
            GetName(Temp + 2) = "Reserved"
            'Reserved B
            GetName(Temp + 3) = "Reserved"
            'Reserved C
            GetName(Temp + 4) = "Reserved"
            ' 259 + 5 = 264, the base for module, password and supply settings.
            Temp = Temp + 5
            '"Power On Mode "
            GetName(Temp + 0) = "Power On Mode"
            'Slave ID
            GetName(Temp + 1) = "Slave ID"
            'Language
            GetName(Temp + 2) = "Language"
            'Password
            GetName(Temp + 3) = "Password"
            'Start Mode
            GetName(Temp + 4) = "Start Mode"

            ' Three entries per expansion module fill 272 to 289. Temp + 5 to 7 are written below.
            GetName(Temp + 8) = "DIN16-1 Module Enable"                'DIN16-1
            GetName(Temp + 9) = "DIN16-1 Com Fail Delay"
            GetName(Temp + 10) = "DIN16-1 Com Fail Action"
            GetName(Temp + 11) = "DIN16-2 Module Enable"               'DIN16-2
            GetName(Temp + 12) = "DIN16-2 Com Fail Delay"
            GetName(Temp + 13) = "DIN16-2 Com Fail Action"
            GetName(Temp + 14) = "DOUT16-1 Module Enable"              'DOUT16-1
            GetName(Temp + 15) = "DOUT16-1 Com Fail Delay"
            GetName(Temp + 16) = "DOUT16-1 Com Fail Action"
            GetName(Temp + 17) = "DOUT16-2 Module Enable"             'DOUT16-2
            GetName(Temp + 18) = "DOUT16-2 Com Fail Delay"
            GetName(Temp + 19) = "DOUT16-2 Com Fail Action"
            GetName(Temp + 20) = "LA16-1 Module Enable"               'LA16-1
            GetName(Temp + 21) = "LA16-1 Com Fail Delay"
            GetName(Temp + 22) = "LA16-1 Com Fail Action"
            GetName(Temp + 23) = "LA16-2 Module Enable"            'LA16-2
            GetName(Temp + 24) = "LA16-2 Com Fail Delay"
            GetName(Temp + 25) = "LA16-2 Com Fail Action"

            'Rated Voltage(V)
            GetName(Temp + 5) = "Rated Voltage(V)"
            'Over Voltage Value
            GetName(Temp + 6) = "Over Voltage Value"
            'Under Voltage Value
            GetName(Temp + 7) = "Under Voltage Value"
            ' 264 + 47 = 311, where this branch starts the on-board inputs.
            Temp = Temp + 47
            '数字输入包括15个设置
            For k = 1 To 12
                'Input Settings
                GetName(Temp + 0) = "Input " & k & " Settings"   'A
                'valid type
                GetName(Temp + 1) = "Input " & k & " valid type"  'A
                'valid range
                GetName(Temp + 2) = "Input " & k & " valid range"  'A
                'valid act
                GetName(Temp + 3) = "Input " & k & " valid act"  'A
                'input delay(s)
                GetName(Temp + 4) = "Input " & k & " input delay(s)"  'A
                ' Temp steps 15 per input although only five settings are named, so input k starts
                ' at 311 + (k − 1) × 15 and twelve inputs end at 490. The other ten slots of each
                ' input stay Nothing.
                Temp = Temp + 15
            Next
            '数字输出包括4个设置
            For k = 1 To 15
                'Output Settings
                GetName(Temp + 1) = "Output " & k & " Settings"   'A
                '数字输出口1有效类型  Output 1 valid type
                GetName(Temp + 0) = "Output " & k & " valid type"   'A
                ' Outputs occupy 491 to 550, four entries each, with only +0 and +1 named.
                Temp = Temp + 4
            Next
            ' 551 and 552 get a single space rather than Nothing.
            GetName(Temp + 0) = " "  'A
            GetName(Temp + 1) = " "  'A
            ' Temp goes from 551 to 651 for the expansion blocks. DIN16-1 takes 651 to 730,
            ' DIN16-2 731 to 810, DOUT16-1 811 to 874, DOUT16-2 875 to 938, LA16-1 939 to 1002 and
            ' LA16-2 1003 to 1066.
            Temp = Temp + 100
            For k = 1 To 16
                'DIN16-1 Input Settings
                GetName(Temp + 0) = "DIN16-1 Input " & k & " Settings"   'A
                '数字输入口1有效类型 Input 1 valid type
                GetName(Temp + 1) = "DIN16-1 Input " & k & " valid type"  'A
                '数字输入口1有效范围  Input 1 valid range
                GetName(Temp + 2) = "DIN16-1 Input " & k & " valid range"  'A
                '数字输入口1有效动作  Input 1 valid act
                GetName(Temp + 3) = "DIN16-1 Input " & k & " valid act"  'A
                '数字输入口1设置延时  Input 1 input delay(s)
                GetName(Temp + 4) = "DIN16-1 Input " & k & " input delay(s)"  'A
                Temp = Temp + 5
            Next
            For k = 1 To 16
                'DIN16-2 Input Settings
                GetName(Temp + 0) = "DIN16-2 Input " & k & " Settings"   'A
                '数字输入口1有效类型 Input 1 valid type
                GetName(Temp + 1) = "DIN16-2 Input " & k & " valid type"  'A
                '数字输入口1有效范围  Input 1 valid range
                GetName(Temp + 2) = "DIN16-2 Input " & k & " valid range"  'A
                '数字输入口1有效动作  Input 1 valid act
                GetName(Temp + 3) = "DIN16-2 Input " & k & " valid act"  'A
                '数字输入口1设置延时  Input 1 input delay(s)
                GetName(Temp + 4) = "DIN16-2 Input " & k & " input delay(s)"  'A
                Temp = Temp + 5
            Next
            '数字输出包括4个设置
            For k = 1 To 16
                'Output Settings
                GetName(Temp + 1) = "DOUT16-1 Output " & k & " Settings"   'A
                '数字输出口1有效类型  Output 1 valid type
                GetName(Temp + 0) = "DOUT16-1 Output " & k & " valid type"   'A
                GetName(Temp + 2) = "Reserved"   'A
                GetName(Temp + 3) = "Reserved"   'A
                Temp = Temp + 4
            Next
            '数字输出包括4个设置
            For k = 1 To 16
                'Output Settings
                GetName(Temp + 1) = "DOUT16-2 Output " & k & " Settings"   'A
                '数字输出口1有效类型  Output 1 valid type
                GetName(Temp + 0) = "DOUT16-2 Output " & k & " valid type"   'A
                GetName(Temp + 2) = "Reserved"   'A
                GetName(Temp + 3) = "Reserved"   'A
                Temp = Temp + 4
            Next
            '数字输出包括4个设置
            For k = 1 To 16
                '数字输出口1有效类型  Output 1 valid type
                GetName(Temp + 1) = "LA16-1 LED " & k & " Settings"   'A
                GetName(Temp + 0) = "LA16-1 LED " & k & " valid type"   'A
                GetName(Temp + 2) = "Led Color"   'A
                GetName(Temp + 3) = "Reserved"   'A
                Temp = Temp + 4
            Next
            '数字输出包括4个设置
            For k = 1 To 16
                '数字输出口1有效类型  Output 1 valid type
                GetName(Temp + 1) = "LA16-2 LED " & k & " Settings"   'A
                GetName(Temp + 0) = "LA16-2 LED " & k & " valid type"   'A
                GetName(Temp + 2) = "Led Color"   'A
                GetName(Temp + 3) = "Reserved"   'A
                Temp = Temp + 4
            Next
            ' This is the same fixed label range as the Chinese branch, 2213 to 2318.
            Temp = 2213
            For k = 0 To 9
                ' k + 1 is summed before & joins it, so k = 0 gives Input 1.
                GetName(Temp + 0 + k) = "IXVAVIK Input " & k + 1 & " Label"  'A
            Next
            For k = 0 To 15
                GetName(Temp + 10 + k) = "DIN16-1 Input " & k + 1 & " Label"  'A
                GetName(Temp + 26 + k) = "DIN16-2 Input " & k + 1 & " Label"  'A
                GetName(Temp + 42 + k) = "DOUT16-1 Output " & k + 1 & " Label"  'A
                GetName(Temp + 58 + k) = "DOUT16-2 Output " & k + 1 & " Label"  'A
                GetName(Temp + 74 + k) = "LA16-1 LED " & k + 1 & " Label"  'A
                GetName(Temp + 90 + k) = "LA16-2 LED " & k + 1 & " Label"  'A
            Next
        End If
    End Sub
End Module
