''' <summary>
''' Holds only shared lookup data: the Def_XY enumeration and ten label tables. Every member of a
''' Module is shared, so each table exists once for the whole program, and an element replaced
''' anywhere is seen by every caller. Each label starts with its three-digit address, and its
''' position is that address minus the table's first address. Keep every table dense and in address
''' order, because inserting or dropping one string moves every later label onto the wrong address
''' without raising an error. The HGM9420N tables start at 000, and all three TALDAVEX families start at
''' 600 and label the same addresses differently. For example, 621 is 保留 for IXVAVIK000S, speed for
''' IXVAVIK000A and 警告报警数据9 for TALDAVEX9000. Each Chinese table has an English partner of the same length
''' whose element i names the same address.
''' </summary>
Module Mod_Def_XY
    ''' <summary>
    ''' Only 公共报警 has an explicit value, so every later member is the one before it plus 1, and
    ''' inserting, deleting or reordering a member shifts the value of every member after it. The
    ''' seven alarm groups from 停机报警 to 警告 hold 20 members each, so member k of group g (g from 0 to
    ''' 6) is 20g + k. For example, 警告7 is 20 × 6 + 7 = 127. These values are not label-table
    ''' addresses: Def_XY.A相电流 is 201, while the HGM9420N tables label A相电流 at 106. Numbers inside
    ''' 保留 names are not positions either, since 保留9 and 保留10 do not exist.
    ''' </summary>
    Public Enum Def_XY
        公共报警 = 0
        停机报警1
        停机报警2
        停机报警3
        停机报警4
        停机报警5
        停机报警6
        停机报警7
        停机报警8
        停机报警9
        停机报警10
        停机报警11
        停机报警12
        停机报警13
        停机报警14
        停机报警15
        停机报警16
        停机报警17
        停机报警18
        停机报警19
        停机报警20
        跳闸停机报警1
        跳闸停机报警2
        跳闸停机报警3
        跳闸停机报警4
        跳闸停机报警5
        跳闸停机报警6
        跳闸停机报警7
        跳闸停机报警8
        跳闸停机报警9
        跳闸停机报警10
        跳闸停机报警11
        跳闸停机报警12
        跳闸停机报警13
        跳闸停机报警14
        跳闸停机报警15
        跳闸停机报警16
        跳闸停机报警17
        跳闸停机报警18
        跳闸停机报警19
        跳闸停机报警20
        跳闸报警1
        跳闸报警2
        跳闸报警3
        跳闸报警4
        跳闸报警5
        跳闸报警6
        跳闸报警7
        跳闸报警8
        跳闸报警9
        跳闸报警10
        跳闸报警11
        跳闸报警12
        跳闸报警13
        跳闸报警14
        跳闸报警15
        跳闸报警16
        跳闸报警17
        跳闸报警18
        跳闸报警19
        跳闸报警20
        安全跳闸停机报警1
        安全跳闸停机报警2
        安全跳闸停机报警3
        安全跳闸停机报警4
        安全跳闸停机报警5
        安全跳闸停机报警6
        安全跳闸停机报警7
        安全跳闸停机报警8
        安全跳闸停机报警9
        安全跳闸停机报警10
        安全跳闸停机报警11
        安全跳闸停机报警12
        安全跳闸停机报警13
        安全跳闸停机报警14
        安全跳闸停机报警15
        安全跳闸停机报警16
        安全跳闸停机报警17
        安全跳闸停机报警18
        安全跳闸停机报警19
        安全跳闸停机报警20
        安全跳闸报警1
        安全跳闸报警2
        安全跳闸报警3
        安全跳闸报警4
        安全跳闸报警5
        安全跳闸报警6
        安全跳闸报警7
        安全跳闸报警8
        安全跳闸报警9
        安全跳闸报警10
        安全跳闸报警11
        安全跳闸报警12
        安全跳闸报警13
        安全跳闸报警14
        安全跳闸报警15
        安全跳闸报警16
        安全跳闸报警17
        安全跳闸报警18
        安全跳闸报警19
        安全跳闸报警20
        闭锁1
        闭锁2
        闭锁3
        闭锁4
        闭锁5
        闭锁6
        闭锁7
        闭锁8
        闭锁9
        闭锁10
        闭锁11
        闭锁12
        闭锁13
        闭锁14
        闭锁15
        闭锁16
        闭锁17
        闭锁18
        闭锁19
        闭锁20
        警告1
        警告2
        警告3
        警告4
        警告5
        警告6
        警告7
        警告8
        警告9
        警告10
        警告11
        警告12
        警告13
        警告14
        警告15
        警告16
        警告17
        警告18
        警告19
        警告20
        输入口状态
        ''' <summary>
        ''' = 142. Input and output state members alternate: 输入口状态 141, this one 142, 输出口状态 143 and
        ''' DOUT16输出口状态 144. The digit in this name is part of the name and plays no part in the
        ''' value.
        ''' </summary>
        DIN16输入口1状态
        输出口状态
        ''' <summary>
        ''' = 144. 保留1 to 保留4 follow at 145 to 148, then 市电正常 149 and 市电异常 150.
        ''' </summary>
        DOUT16输出口状态
        保留1
        保留2
        保留3
        保留4
        市电正常
        市电异常
        保留5
        保留6
        保留7
        保留8
        市电UAB_低
        市电UAB_高
        市电UBC_低
        市电UBC_高
        市电UCA_低
        市电UCA_高
        市电UA_低
        市电UA_高
        市电UB_低
        市电UB_高
        市电UC_低
        市电UC_高
        市电UA相位
        市电UB相位
        市电UC相位
        市电频率
        保留11
        保留12
        保留13
        保留14
        发电UAB_低
        发电UAB_高
        发电UBC_低
        发电UBC_高
        发电UCA_低
        发电UCA_高
        发电UA_低
        发电UA_高
        发电UB_低
        发电UB_高
        发电UC_低
        发电UC_高
        发电UA相位
        发电UB相位
        发电UC相位
        发电频率
        电压差
        频率差
        相位差
        保留15
        保留16
        保留17
        保留18
        保留19
        保留20
        保留21
        ''' <summary>
        ''' = 201. The currents A, B, C and N (201 to 204) are followed by their phase angles in the
        ''' same order (205 to 208). While that order holds, each angle member is its current member
        ''' plus 4.
        ''' </summary>
        A相电流
        ''' <summary>
        ''' = 202; its angle member B相电流相位 is 206.
        ''' </summary>
        B相电流
        ''' <summary>
        ''' = 203; its angle member C相电流相位 is 207.
        ''' </summary>
        C相电流
        ''' <summary>
        ''' = 204, the last current. Unlike phases A to C, it has no active, reactive or apparent
        ''' power pair in the blocks below.
        ''' </summary>
        N相电流
        ''' <summary>
        ''' = 205 = A相电流 201 + 4.
        ''' </summary>
        A相电流相位
        ''' <summary>
        ''' = 206 = B相电流 202 + 4.
        ''' </summary>
        B相电流相位
        ''' <summary>
        ''' = 207 = C相电流 203 + 4.
        ''' </summary>
        C相电流相位
        ''' <summary>
        ''' = 208 = N相电流 204 + 4. The name uses N线 where the current member uses N相; match it
        ''' exactly when referring to it.
        ''' </summary>
        N线电流相位
        ''' <summary>
        ''' = 209. In the power blocks each quantity is a 低 member directly followed by its 高
        ''' member, so 高 is 低 + 1 (here 210). Phases run A, B, C and then the total, which makes 8
        ''' members per quantity. The same phase therefore moves by 8 from active to reactive to
        ''' apparent power: A相有功功率低 209, A相无功功率低 217, A相视在功率低 225.
        ''' </summary>
        A相有功功率低
        ''' <summary>
        ''' = 210, the 高 half paired with 209.
        ''' </summary>
        A相有功功率高
        ''' <summary>
        ''' = 211, two above A相有功功率低 because each phase takes a 低 and a 高 member.
        ''' </summary>
        B相有功功率低
        ''' <summary>
        ''' = 212, the 高 half paired with 211.
        ''' </summary>
        B相有功功率高
        ''' <summary>
        ''' = 213.
        ''' </summary>
        C相有功功率低
        ''' <summary>
        ''' = 214. 总有功功率低 and 总有功功率高 follow at 215 and 216, before the reactive block starts at 217.
        ''' </summary>
        C相有功功率高
        总有功功率低
        总有功功率高
        ''' <summary>
        ''' = 217 = A相有功功率低 209 + 8.
        ''' </summary>
        A相无功功率低
        ''' <summary>
        ''' = 218, the 高 half paired with 217.
        ''' </summary>
        A相无功功率高
        ''' <summary>
        ''' = 219 = B相有功功率低 211 + 8.
        ''' </summary>
        B相无功功率低
        ''' <summary>
        ''' = 220.
        ''' </summary>
        B相无功功率高
        ''' <summary>
        ''' = 221 = C相有功功率低 213 + 8.
        ''' </summary>
        C相无功功率低
        ''' <summary>
        ''' = 222. 总无功功率低 and 总无功功率高 follow at 223 and 224.
        ''' </summary>
        C相无功功率高
        总无功功率低
        总无功功率高
        ''' <summary>
        ''' = 225 = A相无功功率低 217 + 8 = A相有功功率低 209 + 16.
        ''' </summary>
        A相视在功率低
        ''' <summary>
        ''' = 226, the 高 half paired with 225.
        ''' </summary>
        A相视在功率高
        ''' <summary>
        ''' = 227 = B相无功功率低 219 + 8.
        ''' </summary>
        B相视在功率低
        ''' <summary>
        ''' = 228.
        ''' </summary>
        B相视在功率高
        ''' <summary>
        ''' = 229 = C相无功功率低 221 + 8.
        ''' </summary>
        C相视在功率低
        ''' <summary>
        ''' = 230. 总视在功率低 and 总视在功率高 follow at 231 and 232.
        ''' </summary>
        C相视在功率高
        总视在功率低
        总视在功率高
        ''' <summary>
        ''' = 233. Power factors are single members with no 低 and 高 pair: A 233, B 234, C 235, then
        ''' 平均功率因数 236.
        ''' </summary>
        A相功率因数
        ''' <summary>
        ''' = 234.
        ''' </summary>
        B相功率因数
        ''' <summary>
        ''' = 235.
        ''' </summary>
        C相功率因数
        平均功率因数
        负序电流百分比
        零序电流百分比
        负序电流
        保留39_0
        保留39_1
        保留39_2
        保留39_3
        保留39_4
        保留39_5
        保留39_6
        发动机转速
        电池电压
        充电机电压
        保留40_1
        保留41
        保留42
        保留43
        传感器1电阻值
        传感器1数值
        传感器2电阻值
        传感器2数值
        传感器3电阻值
        传感器3数值
        传感器4电阻值
        传感器4数值
        传感器5电阻值
        传感器5数值
        保留43_1
        保留43_2
        保留44
        发动机负载百分比
        冷却液位
        机油温度
        冷却液压力
        燃油压力
        燃油温度
        进气口温度
        排气口温度
        涡轮压力
        燃油消耗
        累计燃油消耗低位
        累计燃油消耗高位
        保留46
        保留47
        保留48
        保留49
        保留50
        保留51
        保留52
        保留53
        保留54
        保留55
        保留56
        保留57
        保留58
        保留59
        保留60
        保留61
        市电功率因数
        发电机状态
        发电延时值
        远程开机状态
        远程开机延时值
        发电开关状态
        发电开关转换延时值
        市电状态
        市电延时值
        保留62
        保留63
        累计运行小时
        累计运行分钟
        累计运行秒种
        累计开机次数
        累计电能Kwh低
        累计电能Kwh高
        累计电能Kvarh低位
        累计电能Kvarh高位
        累计电能KVAh低位
        累计电能KVAh高位
        累计电能NKwh低位
        累计电能NKwh高位
        维护剩余时间小时
        维护剩余时间分钟
        维护剩余时间秒钟
        保留64
        保留65
        保留68
        控制器型号
        控制器软件版本
        控制器硬件版本
        发布年
        发布月
        发布日
        保留69
        保留70
        控制器时间年
        控制器时间月
        控制器时间日
        控制器时间星期
        控制器时间时
        控制器时间分
        控制器时间秒
        保留71
        保留72
        保留73
        保留74
        保留75
        保留76
        ''' <summary>
        ''' = 345. Sensors 15 to 24 of AIN24_1 come 47 positions before sensor 1 of the same module
        ''' (392), so enum order is not sensor order and one offset cannot map every sensor number
        ''' to a value. For AIN24_1, sensor n is 330 + n for n from 15 to 24, and 391 + n for n from
        ''' 1 to 14. Moving either run to join the other renumbers every member in between.
        ''' </summary>
        AIN24_1传感器15数值
        ''' <summary>
        ''' = 346 = 330 + 16.
        ''' </summary>
        AIN24_1传感器16数值
        ''' <summary>
        ''' = 347 = 330 + 17.
        ''' </summary>
        AIN24_1传感器17数值
        ''' <summary>
        ''' = 348 = 330 + 18.
        ''' </summary>
        AIN24_1传感器18数值
        ''' <summary>
        ''' = 349 = 330 + 19.
        ''' </summary>
        AIN24_1传感器19数值
        ''' <summary>
        ''' = 350 = 330 + 20.
        ''' </summary>
        AIN24_1传感器20数值
        ''' <summary>
        ''' = 351 = 330 + 21.
        ''' </summary>
        AIN24_1传感器21数值
        ''' <summary>
        ''' = 352 = 330 + 22.
        ''' </summary>
        AIN24_1传感器22数值
        ''' <summary>
        ''' = 353 = 330 + 23.
        ''' </summary>
        AIN24_1传感器23数值
        ''' <summary>
        ''' = 354, the last of the AIN24_1 high-numbered run. AIN24_2 sensor 15 follows at 355.
        ''' </summary>
        AIN24_1传感器24数值
        ''' <summary>
        ''' = 355. For AIN24_2, sensor n is 340 + n for n from 15 to 24, and 405 + n for n from 1 to
        ''' 14, which puts sensor 1 at 406. As with AIN24_1, the high-numbered sensors come before
        ''' the low-numbered ones.
        ''' </summary>
        AIN24_2传感器15数值
        ''' <summary>
        ''' = 356 = 340 + 16.
        ''' </summary>
        AIN24_2传感器16数值
        ''' <summary>
        ''' = 357 = 340 + 17.
        ''' </summary>
        AIN24_2传感器17数值
        ''' <summary>
        ''' = 358 = 340 + 18.
        ''' </summary>
        AIN24_2传感器18数值
        ''' <summary>
        ''' = 359 = 340 + 19.
        ''' </summary>
        AIN24_2传感器19数值
        ''' <summary>
        ''' = 360 = 340 + 20.
        ''' </summary>
        AIN24_2传感器20数值
        ''' <summary>
        ''' = 361 = 340 + 21.
        ''' </summary>
        AIN24_2传感器21数值
        ''' <summary>
        ''' = 362 = 340 + 22.
        ''' </summary>
        AIN24_2传感器22数值
        ''' <summary>
        ''' = 363 = 340 + 23.
        ''' </summary>
        AIN24_2传感器23数值
        ''' <summary>
        ''' = 364. Twelve 保留 members, 保留98 to 保留109, follow at 365 to 376.
        ''' </summary>
        AIN24_2传感器24数值
        保留98
        保留99
        保留100
        保留101
        保留102
        保留103
        保留104
        保留105
        保留106
        保留107
        保留108
        保留109
        用户累计运行小时A
        用户累计运行分钟A
        用户累计运行秒A
        用户累计开机次数A
        用户累计电能A_kWh低
        用户累计电能A_kWh高
        用户累计运行小时B
        用户累计运行分钟B
        用户累计运行秒B
        用户累计开机次数B
        用户累计电能B_kWh低
        用户累计电能B_kWh高
        保留110
        保留111
        保留112
        ''' <summary>
        ''' = 392 = 391 + 1. Sensors 1 to 14 of AIN24_1 come after the user counters and 保留110 to
        ''' 保留112, not just before sensor 15 at 345. Code that walks the values from 392 upward
        ''' reaches sensor 14 at 405 and then AIN24_2 sensor 1, not AIN24_1 sensor 15.
        ''' </summary>
        AIN24_1传感器1数值
        ''' <summary>
        ''' = 393 = 391 + 2.
        ''' </summary>
        AIN24_1传感器2数值
        ''' <summary>
        ''' = 394 = 391 + 3.
        ''' </summary>
        AIN24_1传感器3数值
        ''' <summary>
        ''' = 395 = 391 + 4.
        ''' </summary>
        AIN24_1传感器4数值
        ''' <summary>
        ''' = 396 = 391 + 5.
        ''' </summary>
        AIN24_1传感器5数值
        ''' <summary>
        ''' = 397 = 391 + 6.
        ''' </summary>
        AIN24_1传感器6数值
        ''' <summary>
        ''' = 398 = 391 + 7.
        ''' </summary>
        AIN24_1传感器7数值
        ''' <summary>
        ''' = 399 = 391 + 8.
        ''' </summary>
        AIN24_1传感器8数值
        ''' <summary>
        ''' = 400 = 391 + 9.
        ''' </summary>
        AIN24_1传感器9数值
        ''' <summary>
        ''' = 401 = 391 + 10.
        ''' </summary>
        AIN24_1传感器10数值
        ''' <summary>
        ''' = 402 = 391 + 11.
        ''' </summary>
        AIN24_1传感器11数值
        ''' <summary>
        ''' = 403 = 391 + 12.
        ''' </summary>
        AIN24_1传感器12数值
        ''' <summary>
        ''' = 404 = 391 + 13.
        ''' </summary>
        AIN24_1传感器13数值
        ''' <summary>
        ''' = 405 = 391 + 14, the last AIN24_1 member. AIN24_2 sensor 1 follows at 406.
        ''' </summary>
        AIN24_1传感器14数值
        ''' <summary>
        ''' = 406 = 405 + 1. This run ends with sensor 14 at 419, and its sensors 15 to 24 sit back
        ''' at 355 to 364.
        ''' </summary>
        AIN24_2传感器1数值
        ''' <summary>
        ''' = 407 = 405 + 2.
        ''' </summary>
        AIN24_2传感器2数值
        ''' <summary>
        ''' = 408 = 405 + 3.
        ''' </summary>
        AIN24_2传感器3数值
        ''' <summary>
        ''' = 409 = 405 + 4.
        ''' </summary>
        AIN24_2传感器4数值
        ''' <summary>
        ''' = 410 = 405 + 5.
        ''' </summary>
        AIN24_2传感器5数值
        ''' <summary>
        ''' = 411 = 405 + 6.
        ''' </summary>
        AIN24_2传感器6数值
        ''' <summary>
        ''' = 412 = 405 + 7.
        ''' </summary>
        AIN24_2传感器7数值
        ''' <summary>
        ''' = 413 = 405 + 8.
        ''' </summary>
        AIN24_2传感器8数值
        ''' <summary>
        ''' = 414 = 405 + 9.
        ''' </summary>
        AIN24_2传感器9数值
        ''' <summary>
        ''' = 415 = 405 + 10.
        ''' </summary>
        AIN24_2传感器10数值
        ''' <summary>
        ''' = 416 = 405 + 11.
        ''' </summary>
        AIN24_2传感器11数值
        ''' <summary>
        ''' = 417 = 405 + 12.
        ''' </summary>
        AIN24_2传感器12数值
        ''' <summary>
        ''' = 418 = 405 + 13.
        ''' </summary>
        AIN24_2传感器13数值
        ''' <summary>
        ''' = 419 = 405 + 14. 实际空燃比 follows at 420.
        ''' </summary>
        AIN24_2传感器14数值
        实际空燃比
        节气门2开度
        点火正时
        本次运行小时
        本次运行分
        本次运行秒
        本次运行累计电能低
        本次运行累计电能高
        保留113
        保留114
        保留115
        电压不平衡
        ''' <summary>
        ''' = 432. Together with DM1报警个数, the SPN1 pair and FMI_OC, it is one of the last five
        ''' members, 432 to 436.
        ''' </summary>
        DM1报警类型
        ''' <summary>
        ''' = 433.
        ''' </summary>
        DM1报警个数
        ''' <summary>
        ''' = 434. Like the other 低 and 高 pairs, it sits directly before its 高 partner at 435.
        ''' </summary>
        DM1报警SPN1低
        ''' <summary>
        ''' = 435, the 高 half paired with 434.
        ''' </summary>
        DM1报警SPN1高
        ''' <summary>
        ''' = 436, the last and highest member, so the enum has 437 members from 0 to 436. A member
        ''' appended after this one gets 437 and moves nothing else.
        ''' </summary>
        FMI_OC
    End Enum
        ''' <summary>
        ''' Labels for addresses 000 to 249, one element per address, so the index is the address.
        ''' The table has 250 elements, UBound 249, and an index of 250 or more raises
        ''' IndexOutOfRangeException. Addresses 250 to 599 are labelled only by
        ''' Def_XY_HGM9420N_Str_RC and Def_XY_HGM9420N_Str_RE. The first three characters of each
        ''' label are the address. What follows is not separated the same way in every element: 000
        ''' has two spaces after the number and the others have none, so cutting a fixed number of
        ''' characters gives a different result for element 0. Elements 157, 169, 171, 199, 201 and
        ''' 203 hold only the number, with nothing after it. Declared As Object, each element comes
        ''' back as Object and needs CStr or ToString before string use. Labels for one address are
        ''' not always the same as in Def_XY_HGM9420N_Str_RC. Address 149 reads ATS状态 here and 开关状态
        ''' there. Addresses 178 and 179 name GOV and AVR outputs here and 保留 there. Address 193 is
        ''' 保留 here and 模块类型 there.
        ''' </summary>
        Public Def_XY_HGM9420N_Str_C() As Object = {"000  公共报警数据1", _
                            "001公共报警数据2", _
                            "002跳闸停机报警数据1", _
                            "003跳闸停机报警数据2", _
                            "004跳闸停机报警数据3", _
                            "005跳闸停机报警数据4", _
                            "006跳闸停机报警数据5", _
                            "007跳闸停机报警数据6", _
                            "008跳闸停机报警数据7", _
                            "009跳闸停机报警数据8", _
                            "010跳闸报警数据1", _
                            "011跳闸报警数据2", _
                            "012跳闸报警数据3", _
                            "013跳闸报警数据4", _
                            "014跳闸报警数据5", _
                            "015跳闸报警数据6", _
                            "016跳闸报警数据7", _
                            "017警告报警数据1", _
                            "018警告报警数据2", _
                            "019警告报警数据3", _
                            "020警告报警数据4", _
                            "021警告报警数据5", _
                            "022警告报警数据6", _
                            "023警告报警数据7", _
                            "024警告报警数据8", _
                            "025闭锁报警数据1", _
                            "026闭锁报警数据2", _
                            "027闭锁报警数据3", _
                            "028闭锁报警数据4", _
                            "029闭锁报警数据5", _
                            "030闭锁报警数据6", _
                            "031闭锁报警数据7", _
                            "032指示数据1", _
                            "033指示数据2", _
                            "034指示数据3", _
                            "035指示数据4", _
                            "036状态数据1", _
                            "037状态数据2", _
                            "038状态数据3", _
                            "039状态数据4", _
                            "040状态数据5", _
                            "041状态数据6", _
                            "042状态数据7", _
                            "043状态数据8", _
                            "044状态数据9", _
                            "045保留1", _
                            "046有效数据1", _
                            "047有效数据2", _
                            "048有效数据3", _
                            "049安全跳闸停机数据1", _
                            "050安全跳闸停机数据2", _
                            "051安全跳闸停机数据3", _
                            "052安全跳闸停机数据4", _
                            "053安全跳闸停机数据5", _
                            "054安全跳闸停机数据6", _
                            "055安全跳闸停机数据7", _
                            "056安全跳闸停机数据8", _
                            "057安全跳闸停机数据9", _
                            "058安全跳闸停机数据10", _
                            "059安全跳闸停机数据11", _
                            "060安全跳闸停机数据12", _
                            "061安全跳闸停机数据13", _
                            "062安全跳闸停机数据14", _
                            "063安全跳闸停机数据15", _
                            "064母排UAB", _
                            "065母排UBC", _
                            "066母排UCA", _
                            "067母排UA", _
                            "068母排UB", _
                            "069母排UC", _
                            "070母排UA相位", _
                            "071母排UB相位", _
                            "072母排UC相位", _
                            "073母排频率", _
                            "074保留2", _
                            "075保留3", _
                            "076母排频率变化率", _
                            "077母排相位变化值", _
                            "078保留4", _
                            "079保留5", _
                            "080保留6", _
                            "081保留7", _
                            "082调频输入电压", _
                            "083调压输入电压", _
                            "084发电UAB", _
                            "085发电UBC", _
                            "086发电UCA", _
                            "087发电UA", _
                            "088发电UB", _
                            "089发电UC", _
                            "090发电UA相位", _
                            "091发电UB相位", _
                            "092发电UC相位", _
                            "093发电频率", _
                            "094保留8", _
                            "095保留9", _
                            "096电压差", _
                            "097频率差", _
                            "098相位差", _
                            "099当前发电有功百分比", _
                            "100目标发电有功百分比", _
                            "101当前发电无功百分比", _
                            "102目标发电无功百分比", _
                            "103GOV输出百分比", _
                            "104AVR输出百分比", _
                            "105保留10", _
                            "106A相电流", _
                            "107B相电流", _
                            "108C相电流", _
                            "109保留11", _
                            "110A相电流相位", _
                            "111B相电流相位", _
                            "112C相电流相位", _
                            "113保留12", _
                            "114A相有功功率", _
                            "115A相有功功率", _
                            "116B相有功功率", _
                            "117B相有功功率", _
                            "118C相有功功率", _
                            "119C相有功功率", _
                            "120总有功功率", _
                            "121总有功功率", _
                            "122A相无功功率", _
                            "123A相无功功率", _
                            "124B相无功功率", _
                            "125B相无功功率", _
                            "126C相无功功率", _
                            "127C相无功功率", _
                            "128总无功功率", _
                            "129总无功功率", _
                            "130A相视在功率", _
                            "131A相视在功率", _
                            "132B相视在功率", _
                            "133B相视在功率", _
                            "134C相视在功率", _
                            "135C相视在功率", _
                            "136总视在功率", _
                            "137总视在功率", _
                            "138A相功率因数", _
                            "139B相功率因数", _
                            "140C相功率因数", _
                            "141平均功率因数", _
                            "142不平衡电流百分比", _
                            "143保留13", _
                            "144不平衡电流", _
                            "145保留14", _
                            "146电池电压", _
                            "147系统状态", _
                            "148延时", _
                            "149ATS状态", _
                            "150延时", _
                            "151开机状态", _
                            "152开机延时", _
                            "153保留15", _
                            "154保留16", _
                            "155保留17", _
                            "156累计运行小时", _
                            "157", _
                            "158保留18", _
                            "159累计开机次数", _
                            "160累计电能Kwh", _
                            "161累计电能Kwh", _
                            "162累计电能Kvarh ", _
                            "163累计电能Kvarh ", _
                            "164累计电能KVAh", _
                            "165累计电能KVAh", _
                            "166累计电能NKwh ", _
                            "167累计电能NKwh ", _
                            "168多机组总无功功率", _
                            "169", _
                            "170多机组总有功功率", _
                            "171", _
                            "172控制器型号", _
                            "173控制器软件版本", _
                            "174控制器硬件版本", _
                            "175发布年", _
                            "176发布月", _
                            "177发布日", _
                            "178GOV输出电压值", _
                            "179AVR输出电压值", _
                            "180控制器时间：年", _
                            "181控制器时间：月", _
                            "182控制器时间：日", _
                            "183控制器时间：星期", _
                            "184控制器时间：时", _
                            "185控制器时间：分", _
                            "186控制器时间：秒", _
                            "187模块MSC ID", _
                            "188模块优先级", _
                            "189模块总数", _
                            "190合闸机组数", _
                            "191保留19", _
                            "192母排模块总数", _
                            "193保留20", _
                            "194机组剩余功率", _
                            "195保留21", _
                            "196机组请求功率", _
                            "197保留22", _
                            "198母排剩余功率", _
                            "199", _
                            "200母排请求功率", _
                            "201", _
                            "202母排总功率", _
                            "203", _
                            "204正常机组数", _
                            "205MSC开机数", _
                            "206有功不平衡百分比", _
                            "207无功不平衡百分比", _
                            "208HMP300有功百分比(重载反馈有功百分比)", _
                            "209HMP300无功百分比", _
                            "210HMP300额定有功", _
                            "211HMP300额定无功", _
                            "212保留23", _
                            "213保留24", _
                            "214保留25", _
                            "215保留26", _
                            "216保留27", _
                            "217保留28", _
                            "218保留29", _
                            "219保留30", _
                            "220保留31", _
                            "221保留32", _
                            "222保留33", _
                            "223保留34", _
                            "224保留35", _
                            "225保留36", _
                            "226保留37", _
                            "227保留38", _
                            "228保留39", _
                            "229保留40", _
                            "230保留41", _
                            "231保留42", _
                            "232保留43", _
                            "233保留44", _
                            "234保留45", _
                            "235保留46", _
                            "236保留47", _
                            "237保留48", _
                            "238保留49", _
                            "239保留50", _
                            "240保留51", _
                            "241保留52", _
                            "242保留53", _
                            "243保留54", _
                            "244保留55", _
                            "245保留56", _
                            "246保留57", _
                            "247保留58", _
                            "248保留59", _
                            "249保留60"}

        ''' <summary>
        ''' Element for element identical to Def_XY_HGM9420N_Str_C: addresses 000 to 249, index
        ''' equal to address, UBound 249. The same number-only elements at 157, 169, 171, 199, 201
        ''' and 203 occur here, and addresses from 250 up need Def_XY_HGM9420N_Str_RE.
        ''' </summary>
        Public Def_XY_HGM9420N_Str_E() As Object = {"000  公共报警数据1", _
                            "001公共报警数据2", _
                            "002跳闸停机报警数据1", _
                            "003跳闸停机报警数据2", _
                            "004跳闸停机报警数据3", _
                            "005跳闸停机报警数据4", _
                            "006跳闸停机报警数据5", _
                            "007跳闸停机报警数据6", _
                            "008跳闸停机报警数据7", _
                            "009跳闸停机报警数据8", _
                            "010跳闸报警数据1", _
                            "011跳闸报警数据2", _
                            "012跳闸报警数据3", _
                            "013跳闸报警数据4", _
                            "014跳闸报警数据5", _
                            "015跳闸报警数据6", _
                            "016跳闸报警数据7", _
                            "017警告报警数据1", _
                            "018警告报警数据2", _
                            "019警告报警数据3", _
                            "020警告报警数据4", _
                            "021警告报警数据5", _
                            "022警告报警数据6", _
                            "023警告报警数据7", _
                            "024警告报警数据8", _
                            "025闭锁报警数据1", _
                            "026闭锁报警数据2", _
                            "027闭锁报警数据3", _
                            "028闭锁报警数据4", _
                            "029闭锁报警数据5", _
                            "030闭锁报警数据6", _
                            "031闭锁报警数据7", _
                            "032指示数据1", _
                            "033指示数据2", _
                            "034指示数据3", _
                            "035指示数据4", _
                            "036状态数据1", _
                            "037状态数据2", _
                            "038状态数据3", _
                            "039状态数据4", _
                            "040状态数据5", _
                            "041状态数据6", _
                            "042状态数据7", _
                            "043状态数据8", _
                            "044状态数据9", _
                            "045保留1", _
                            "046有效数据1", _
                            "047有效数据2", _
                            "048有效数据3", _
                            "049安全跳闸停机数据1", _
                            "050安全跳闸停机数据2", _
                            "051安全跳闸停机数据3", _
                            "052安全跳闸停机数据4", _
                            "053安全跳闸停机数据5", _
                            "054安全跳闸停机数据6", _
                            "055安全跳闸停机数据7", _
                            "056安全跳闸停机数据8", _
                            "057安全跳闸停机数据9", _
                            "058安全跳闸停机数据10", _
                            "059安全跳闸停机数据11", _
                            "060安全跳闸停机数据12", _
                            "061安全跳闸停机数据13", _
                            "062安全跳闸停机数据14", _
                            "063安全跳闸停机数据15", _
                            "064母排UAB", _
                            "065母排UBC", _
                            "066母排UCA", _
                            "067母排UA", _
                            "068母排UB", _
                            "069母排UC", _
                            "070母排UA相位", _
                            "071母排UB相位", _
                            "072母排UC相位", _
                            "073母排频率", _
                            "074保留2", _
                            "075保留3", _
                            "076母排频率变化率", _
                            "077母排相位变化值", _
                            "078保留4", _
                            "079保留5", _
                            "080保留6", _
                            "081保留7", _
                            "082调频输入电压", _
                            "083调压输入电压", _
                            "084发电UAB", _
                            "085发电UBC", _
                            "086发电UCA", _
                            "087发电UA", _
                            "088发电UB", _
                            "089发电UC", _
                            "090发电UA相位", _
                            "091发电UB相位", _
                            "092发电UC相位", _
                            "093发电频率", _
                            "094保留8", _
                            "095保留9", _
                            "096电压差", _
                            "097频率差", _
                            "098相位差", _
                            "099当前发电有功百分比", _
                            "100目标发电有功百分比", _
                            "101当前发电无功百分比", _
                            "102目标发电无功百分比", _
                            "103GOV输出百分比", _
                            "104AVR输出百分比", _
                            "105保留10", _
                            "106A相电流", _
                            "107B相电流", _
                            "108C相电流", _
                            "109保留11", _
                            "110A相电流相位", _
                            "111B相电流相位", _
                            "112C相电流相位", _
                            "113保留12", _
                            "114A相有功功率", _
                            "115A相有功功率", _
                            "116B相有功功率", _
                            "117B相有功功率", _
                            "118C相有功功率", _
                            "119C相有功功率", _
                            "120总有功功率", _
                            "121总有功功率", _
                            "122A相无功功率", _
                            "123A相无功功率", _
                            "124B相无功功率", _
                            "125B相无功功率", _
                            "126C相无功功率", _
                            "127C相无功功率", _
                            "128总无功功率", _
                            "129总无功功率", _
                            "130A相视在功率", _
                            "131A相视在功率", _
                            "132B相视在功率", _
                            "133B相视在功率", _
                            "134C相视在功率", _
                            "135C相视在功率", _
                            "136总视在功率", _
                            "137总视在功率", _
                            "138A相功率因数", _
                            "139B相功率因数", _
                            "140C相功率因数", _
                            "141平均功率因数", _
                            "142不平衡电流百分比", _
                            "143保留13", _
                            "144不平衡电流", _
                            "145保留14", _
                            "146电池电压", _
                            "147系统状态", _
                            "148延时", _
                            "149ATS状态", _
                            "150延时", _
                            "151开机状态", _
                            "152开机延时", _
                            "153保留15", _
                            "154保留16", _
                            "155保留17", _
                            "156累计运行小时", _
                            "157", _
                            "158保留18", _
                            "159累计开机次数", _
                            "160累计电能Kwh", _
                            "161累计电能Kwh", _
                            "162累计电能Kvarh ", _
                            "163累计电能Kvarh ", _
                            "164累计电能KVAh", _
                            "165累计电能KVAh", _
                            "166累计电能NKwh ", _
                            "167累计电能NKwh ", _
                            "168多机组总无功功率", _
                            "169", _
                            "170多机组总有功功率", _
                            "171", _
                            "172控制器型号", _
                            "173控制器软件版本", _
                            "174控制器硬件版本", _
                            "175发布年", _
                            "176发布月", _
                            "177发布日", _
                            "178GOV输出电压值", _
                            "179AVR输出电压值", _
                            "180控制器时间：年", _
                            "181控制器时间：月", _
                            "182控制器时间：日", _
                            "183控制器时间：星期", _
                            "184控制器时间：时", _
                            "185控制器时间：分", _
                            "186控制器时间：秒", _
                            "187模块MSC ID", _
                            "188模块优先级", _
                            "189模块总数", _
                            "190合闸机组数", _
                            "191保留19", _
                            "192母排模块总数", _
                            "193保留20", _
                            "194机组剩余功率", _
                            "195保留21", _
                            "196机组请求功率", _
                            "197保留22", _
                            "198母排剩余功率", _
                            "199", _
                            "200母排请求功率", _
                            "201", _
                            "202母排总功率", _
                            "203", _
                            "204正常机组数", _
                            "205MSC开机数", _
                            "206有功不平衡百分比", _
                            "207无功不平衡百分比", _
                            "208HMP300有功百分比(重载反馈有功百分比)", _
                            "209HMP300无功百分比", _
                            "210HMP300额定有功", _
                            "211HMP300额定无功", _
                            "212保留23", _
                            "213保留24", _
                            "214保留25", _
                            "215保留26", _
                            "216保留27", _
                            "217保留28", _
                            "218保留29", _
                            "219保留30", _
                            "220保留31", _
                            "221保留32", _
                            "222保留33", _
                            "223保留34", _
                            "224保留35", _
                            "225保留36", _
                            "226保留37", _
                            "227保留38", _
                            "228保留39", _
                            "229保留40", _
                            "230保留41", _
                            "231保留42", _
                            "232保留43", _
                            "233保留44", _
                            "234保留45", _
                            "235保留46", _
                            "236保留47", _
                            "237保留48", _
                            "238保留49", _
                            "239保留50", _
                            "240保留51", _
                            "241保留52", _
                            "242保留53", _
                            "243保留54", _
                            "244保留55", _
                            "245保留56", _
                            "246保留57", _
                            "247保留58", _
                            "248保留59", _
                            "249保留60"}


        ''' <summary>
        ''' Labels for addresses 600 to 633, 34 elements, so the index is the address minus 600.
        ''' Speed at 622 is element 22, and 633 is the last, element 33. Addresses below 600 or
        ''' above 633 fall outside the array. Elements 1 to 21 are 保留. Element i here and element i
        ''' of Def_XY_IXVAVIK000S_Str_RE name the same address. Battery 1 voltage is at 628 in this
        ''' layout but at 630 for IXVAVIK000A, so the two tables cannot stand in for each other.
        ''' </summary>
        Public Def_XY_IXVAVIK000S_Str_RC() As Object = {"600 IXVAVIK000S/E 公共报警数据", _
                        "601 保留", _
                        "602 保留", _
                        "603 保留", _
                        "604 保留", _
                        "605 保留", _
                        "606 保留", _
                        "607 保留", _
                        "608 保留", _
                        "609 保留", _
                        "610 保留", _
                        "611 保留", _
                        "612 保留", _
                        "613 保留", _
                        "614 保留", _
                        "615 保留", _
                        "616 保留", _
                        "617 保留", _
                        "618 保留", _
                        "619 保留", _
                        "620 保留", _
                        "621 保留", _
                        "622 转速", _
                        "623 IXVAVIK000S/E 传感器1数据", _
                        "624 IXVAVIK000S/E 传感器2数据", _
                        "625 IXVAVIK000S/E 传感器3数据", _
                        "626 IXVAVIK000S/E 传感器4数据", _
                        "627 IXVAVIK000S/E 传感器5数据", _
                        "628 IXVAVIK000S/E 电池1电压", _
                        "629 IXVAVIK000S/E 充电机电压", _
                        "630 IXVAVIK000S/E 发动机状态", _
                        "631 IXVAVIK000S/E 状态延时", _
                        "632 IXVAVIK000S/E 远端开机状态", _
                        "633 IXVAVIK000S/E 远端开机延时"}
        ''' <summary>
        ''' English partner of Def_XY_IXVAVIK000S_Str_RC: 34 elements, and element i is address 600 + i
        ''' in both. Element 29 is 629, the D+ voltage that the Chinese table labels 充电机电压.
        ''' </summary>
        Public Def_XY_IXVAVIK000S_Str_RE() As Object = {"600 IXVAVIK000S/E Common Alarm", _
            "601 Reserved", _
            "602 Reserved", _
            "603 Reserved", _
            "604 Reserved", _
            "605 Reserved", _
            "606 Reserved", _
            "607 Reserved", _
            "608 Reserved", _
            "609 Reserved", _
            "610 Reserved", _
            "611 Reserved", _
            "612 Reserved", _
            "613 Reserved", _
            "614 Reserved", _
            "615 Reserved", _
            "616 Reserved", _
            "617 Reserved", _
            "618 Reserved", _
            "619 Reserved", _
            "620 Reserved", _
            "621 Reserved", _
            "622 IXVAVIK000S/E Speed", _
            "623 IXVAVIK000S/E Sensor 1", _
            "624 IXVAVIK000S/E Sensor 2", _
            "625 IXVAVIK000S/E Sensor 3", _
            "626 IXVAVIK000S/E Sensor 4", _
            "627 IXVAVIK000S/E Sensor 5", _
            "628 IXVAVIK000S/E Battrey 1 Voltage", _
            "629 IXVAVIK000S/E D+ Voltage", _
            "630 IXVAVIK000S/E Gen Status", _
            "631 IXVAVIK000S/E Gen Delay", _
            "632 IXVAVIK000S/E Remote Start Status", _
            "633 IXVAVIK000S/E Remote Start Delay"}

        ''' <summary>
        ''' Labels for addresses 600 to 635, 36 elements, so the index is the address minus 600 and
        ''' 635 is element 35. This is not the IXVAVIK000S layout shifted. Speed is at 621 here
        ''' (element 21) but at 622 there. Sensors run from 622 to 627, six of them instead of five.
        ''' Two 保留 addresses follow at 628 and 629, and battery 1 voltage is at 630 instead of 628.
        ''' An index worked out for one of the two models names a different register in the other.
        ''' </summary>
        Public Def_XY_IXVAVIK000A_Str_RC() As Object = {"600 IXVAVIK000A/ED/EG 公共报警数据", _
                        "601 保留", _
                        "602 保留", _
                        "603 保留", _
                        "604 保留", _
                        "605 保留", _
                        "606 保留", _
                        "607 保留", _
                        "608 保留", _
                        "609 保留", _
                        "610 保留", _
                        "611 保留", _
                        "612 保留", _
                        "613 保留", _
                        "614 保留", _
                        "615 保留", _
                        "616 保留", _
                        "617 保留", _
                        "618 保留", _
                        "619 保留", _
                        "620 保留", _
                        "621 IXVAVIK000A/ED/EG 转速", _
                        "622 IXVAVIK000A/ED/EG 传感器1数据", _
                        "623 IXVAVIK000A/ED/EG 传感器2数据", _
                        "624 IXVAVIK000A/ED/EG 传感器3数据", _
                        "625 IXVAVIK000A/ED/EG 传感器4数据", _
                        "626 IXVAVIK000A/ED/EG 传感器5数据", _
                        "627 IXVAVIK000A/ED/EG 传感器6数据", _
                        "628 IXVAVIK000A/ED/EG 保留", _
                        "629 IXVAVIK000A/ED/EG 保留", _
                        "630 IXVAVIK000A/ED/EG 电池1电压", _
                        "631 IXVAVIK000A/ED/EG 充电机电压", _
                        "632 IXVAVIK000A/ED/EG 发动机状态", _
                        "633 IXVAVIK000A/ED/EG 状态延时", _
                        "634 IXVAVIK000A/ED/EG 远端开机状态", _
                        "635 IXVAVIK000A/ED/EG 远端开机延时"}
        ''' <summary>
        ''' English partner of Def_XY_IXVAVIK000A_Str_RC: 36 elements aligned by index. Element 21 is
        ''' 621 (speed), and 635 (Remote Start Delay) is element 35, the last.
        ''' </summary>
        Public Def_XY_IXVAVIK000A_Str_RE() As Object = {"600 IXVAVIK000A/ED/EG Common Alarm", _
            "601 Reserved", _
            "602 Reserved", _
            "603 Reserved", _
            "604 Reserved", _
            "605 Reserved", _
            "606 Reserved", _
            "607 Reserved", _
            "608 Reserved", _
            "609 Reserved", _
            "610 Reserved", _
            "611 Reserved", _
            "612 Reserved", _
            "613 Reserved", _
            "614 Reserved", _
            "615 Reserved", _
            "616 Reserved", _
            "617 Reserved", _
            "618 Reserved", _
            "619 Reserved", _
            "620 Reserved", _
            "621 IXVAVIK000A/ED/EG Speed", _
            "622 IXVAVIK000A/ED/EG Sensor 1", _
            "623 IXVAVIK000A/ED/EG Sensor 2", _
            "624 IXVAVIK000A/ED/EG Sensor 3", _
            "625 IXVAVIK000A/ED/EG Sensor 4", _
            "626 IXVAVIK000A/ED/EG Sensor 5", _
            "627 IXVAVIK000A/ED/EG Sensor 6", _
            "628 IXVAVIK000A/ED/EG Reserved", _
            "629 IXVAVIK000A/ED/EG Reserved", _
            "630 IXVAVIK000A/ED/EG Battrey 1 Voltage", _
            "631 IXVAVIK000A/ED/EG D+ Voltage", _
            "632 IXVAVIK000A/ED/EG Gen Status", _
            "633 IXVAVIK000A/ED/EG Gen Delay", _
            "634 IXVAVIK000A/ED/EG Remote Start Status", _
            "635 IXVAVIK000A/ED/EG Remote Start Delay"}

        ''' <summary>
        ''' Labels for addresses 600 to 999, 400 elements, so the index is the address minus 600.
        ''' For example, 635 (speed) is element 35, 704 (DOUT16-1) is element 104 and 999 is element
        ''' 399. Address 1000 would be index 400, which is out of range. Address 603 is 保留 between
        ''' 602 and 604, and the 报警停机 numbering skips it: 数据2 is at 602 and 数据3 at 604. So the
        ''' number in a label is not the index. Analog inputs mostly come in runs of 16 consecutive
        ''' addresses: AIN16-1 672 to 687, AIN16-2 688 to 703, AIN16_C1 752 to 767, AIN16_C2 768 to
        ''' 783, AIN16_PT1 784 to 799, AIN16_PT2 800 to 815, AIN16_M01-1 816 to 831 and AIN16_M01-2
        ''' 832 to 847. Within a run, data n is at the run start + n - 1, so AIN16_PT1 data 5 is 784
        ''' + 4 = 788. AIN8 data 1 to 8 are 888 to 895, and 896 to 999 are all 保留. Element i of this
        ''' table and element i of Def_XY_TALDAVEX9000_Str_RE name the same address.
        ''' </summary>
        Public Def_XY_TALDAVEX9000_Str_RC() As Object = {"600 TALDAVEX9000 公共报警数据1", _
            "601 TALDAVEX9000 报警停机数据1", _
            "602 TALDAVEX9000 报警停机数据2", _
            "603 保留", _
            "604 TALDAVEX9000 报警停机数据3", _
            "605 TALDAVEX9000 报警停机数据4", _
            "606 TALDAVEX9000 报警停机数据5", _
            "607 TALDAVEX9000 报警停机数据6", _
            "608 TALDAVEX9000 报警停机数据7", _
            "609 TALDAVEX9000 报警停机数据8", _
            "610 TALDAVEX9000 报警停机数据9", _
            "611 TALDAVEX9000 报警停机数据10", _
            "612 TALDAVEX9000 报警停机数据11", _
            "613 TALDAVEX9000 警告报警数据1", _
            "614 TALDAVEX9000 警告报警数据2", _
            "615 TALDAVEX9000 警告报警数据3", _
            "616 TALDAVEX9000 警告报警数据4", _
            "617 TALDAVEX9000 警告报警数据5", _
            "618 TALDAVEX9000 警告报警数据6", _
            "619 TALDAVEX9000 警告报警数据7", _
            "620 TALDAVEX9000 警告报警数据8", _
            "621 TALDAVEX9000 警告报警数据9", _
            "622 TALDAVEX9000 警告报警数据10", _
            "623 TALDAVEX9000 警告报警数据11", _
            "624 TALDAVEX9000 警告报警数据12", _
            "625 TALDAVEX9000 警告报警数据13", _
            "626 TALDAVEX9000 警告报警数据14", _
            "627 TALDAVEX9000 警告报警数据15", _
            "628 TALDAVEX9000 警告报警数据16", _
            "629 TALDAVEX9000 警告报警数据17", _
            "630 TALDAVEX9000 警告报警数据18", _
            "631 TALDAVEX9000 警告报警数据19", _
            "632 TALDAVEX9000 状态数据1", _
            "633 TALDAVEX9000 状态数据2", _
            "634 TALDAVEX9000 状态数据3", _
            "635 TALDAVEX9000 转速", _
            "636 TALDAVEX9000 传感器1数据", _
            "637 TALDAVEX9000 传感器2数据", _
            "638 TALDAVEX9000 传感器3数据", _
            "639 TALDAVEX9000 传感器4数据", _
            "640 TALDAVEX9000 传感器5数据", _
            "641 TALDAVEX9000 传感器6数据", _
            "642 TALDAVEX9000 传感器7数据", _
            "643 TALDAVEX9000 传感器8数据", _
            "644 TALDAVEX9000 电池1电压", _
            "645 TALDAVEX9000 电池2电压", _
            "646 TALDAVEX9000 充电机电压", _
            "647 TALDAVEX9000 发动机状态", _
            "648 TALDAVEX9000 状态延时", _
            "649 TALDAVEX9000 GOV输出百分比", _
            "650 TALDAVEX9000 远端开机状态", _
            "651 TALDAVEX9000 远端开机延时", _
            "652 TALDAVEX9000 累计运行时间:时", _
            "653 TALDAVEX9000 累计运行时间:分", _
            "654 TALDAVEX9000 累计开机次数", _
            "655 TALDAVEX9000 历史记录总数", _
            "656 TALDAVEX9000 ECU传感器数据1", _
            "657 TALDAVEX9000 ECU传感器数据2", _
            "658 TALDAVEX9000 ECU传感器数据3", _
            "659 TALDAVEX9000 ECU传感器数据4", _
            "660 TALDAVEX9000 ECU传感器数据5", _
            "661 TALDAVEX9000 ECU传感器数据6", _
            "662 TALDAVEX9000 ECU传感器数据7", _
            "663 TALDAVEX9000 ECU传感器数据8", _
            "664 TALDAVEX9000 燃油消耗", _
            "665 TALDAVEX9000 累计燃油消耗(H)", _
            "666 TALDAVEX9000 累计燃油消耗(L)", _
            "667 TALDAVEX9000 软件版本号", _
            "668 TALDAVEX9000 电池1数据(安保)", _
            "669 TALDAVEX9000 电池2数据(安保)", _
            "670 TALDAVEX9000 转速(安保)", _
            "671 TALDAVEX9000 状态数据4", _
            "672 TALDAVEX9000 传感器1数据(AIN16-1)", _
            "673 TALDAVEX9000 传感器2数据(AIN16-1)", _
            "674 TALDAVEX9000 传感器3数据(AIN16-1)", _
            "675 TALDAVEX9000 传感器4数据(AIN16-1)", _
            "676 TALDAVEX9000 传感器5数据(AIN16-1)", _
            "677 TALDAVEX9000 传感器6数据(AIN16-1)", _
            "678 TALDAVEX9000 传感器7数据(AIN16-1)", _
            "679 TALDAVEX9000 传感器8数据(AIN16-1)", _
            "680 TALDAVEX9000 传感器9数据(AIN16-1)", _
            "681 TALDAVEX9000 传感器10数据(AIN16-1)", _
            "682 TALDAVEX9000 传感器11数据(AIN16-1)", _
            "683 TALDAVEX9000 传感器12数据(AIN16-1)", _
            "684 TALDAVEX9000 传感器13数据(AIN16-1)", _
            "685 TALDAVEX9000 传感器14数据(AIN16-1)", _
            "686 TALDAVEX9000 传感器15数据(AIN16-1)", _
            "687 TALDAVEX9000 传感器16数据(AIN16-1)", _
            "688 TALDAVEX9000 传感器1数据(AIN16-2)", _
            "689 TALDAVEX9000 传感器2数据(AIN16-2)", _
            "690 TALDAVEX9000 传感器3数据(AIN16-2)", _
            "691 TALDAVEX9000 传感器4数据(AIN16-2)", _
            "692 TALDAVEX9000 传感器5数据(AIN16-2)", _
            "693 TALDAVEX9000 传感器6数据(AIN16-2)", _
            "694 TALDAVEX9000 传感器7数据(AIN16-2)", _
            "695 TALDAVEX9000 传感器8数据(AIN16-2)", _
            "696 TALDAVEX9000 传感器9数据(AIN16-2)", _
            "697 TALDAVEX9000 传感器10数据(AIN16-2)", _
            "698 TALDAVEX9000 传感器11数据(AIN16-2)", _
            "699 TALDAVEX9000 传感器12数据(AIN16-2)", _
            "700 TALDAVEX9000 传感器13数据(AIN16-2)", _
            "701 TALDAVEX9000 传感器14数据(AIN16-2)", _
            "702 TALDAVEX9000 传感器15数据(AIN16-2)", _
            "703 TALDAVEX9000 传感器16数据(AIN16-2)", _
            "704 TALDAVEX9000 输出口1-16状态(DOUT16-1)", _
            "705 TALDAVEX9000 输出口1-16状态(DOUT16-2)", _
            "706 TALDAVEX9000 输入口1-16状态(DIN16-1)", _
            "707 TALDAVEX9000 输入口1-16状态(DIN16-2)", _
            "708 TALDAVEX9000 LED1-16状态(LA16-1)", _
            "709 TALDAVEX9000 LED1-16状态(LA16-2)", _
            "710 TALDAVEX9000 模块使能", _
            "711 TALDAVEX9000 水加热反馈输出", _
            "712 TALDAVEX9000 ECU_WARN_SPN", _
            "713 TALDAVEX9000 ECU_WARN_SPN", _
            "714 TALDAVEX9000 ECU_WARN_FMI", _
            "715 TALDAVEX9000 主屏压力显示", _
            "716 TALDAVEX9000 ECU_SHUTDOWN_SPN", _
            "717 TALDAVEX9000 ECU_SHUTDOWN_SPN", _
            "718 TALDAVEX9000 ECU_SHUTDOWN_FMI", _
            "719 TALDAVEX9000 主屏温度显示", _
            "720 TALDAVEX9000 传感器1-8高报警停机(AINC1)", _
            "721 TALDAVEX9000 传感器1低报警停机(AINC1)", _
            "722 TALDAVEX9000 传感器1-8高报警停机(AINC2)", _
            "723 TALDAVEX9000 传感器1低报警停机(AINC2)", _
            "724 TALDAVEX9000 传感器1-8高报警停机(AINPT1)", _
            "725 TALDAVEX9000 传感器1低报警停机(AINPT1)", _
            "726 TALDAVEX9000 传感器1-8高报警停机(AINPT2)", _
            "727 TALDAVEX9000 传感器1低报警停机(AINPT2)", _
            "728 TALDAVEX9000 传感器1-4开路警告(AINC1)", _
            "729 TALDAVEX9000 传感器1高警告(AINC1)", _
            "730 TALDAVEX9000 传感器1低警告(AINC1)", _
            "731 保留", _
            "732 TALDAVEX9000 传感器1-4开路警告(AINC2)", _
            "733 TALDAVEX9000 传感器1高警告(AINC2)", _
            "734 TALDAVEX9000 传感器1低警告(AINC2)", _
            "735 保留", _
            "736 TALDAVEX9000 传感器1-4开路警告(AINPT1)", _
            "737 TALDAVEX9000 传感器1高警告(AINPT)", _
            "738 TALDAVEX9000 传感器1低警告(AINPT)", _
            "739 保留", _
            "740 TALDAVEX9000 传感器1-4开路警告(AINPT2)", _
            "741 TALDAVEX9000 传感器1高警告(AINPT2)", _
            "742 TALDAVEX9000 传感器1低警告(AINPT2)", _
            "743 保留", _
            "744 TALDAVEX9000 AINC转速使能选择", _
            "745 TALDAVEX9000 AINC1 转速1数据", _
            "746 TALDAVEX9000 AINC1 转速2数据", _
            "747 TALDAVEX9000 AINC1 转速3数据", _
            "748 TALDAVEX9000 AINC2 转速1数据", _
            "749 TALDAVEX9000 AINC2 转速2数据", _
            "750 TALDAVEX9000 AINC2 转速3数据", _
            "751 保留", _
            "752 TALDAVEX9000 AIN16_C1数据1", _
            "753 TALDAVEX9000 AIN16_C1数据2", _
            "754 TALDAVEX9000 AIN16_C1数据3", _
            "755 TALDAVEX9000 AIN16_C1数据4", _
            "756 TALDAVEX9000 AIN16_C1数据5", _
            "757 TALDAVEX9000 AIN16_C1数据6", _
            "758 TALDAVEX9000 AIN16_C1数据7", _
            "759 TALDAVEX9000 AIN16_C1数据8", _
            "760 TALDAVEX9000 AIN16_C1数据9", _
            "761 TALDAVEX9000 AIN16_C1数据10", _
            "762 TALDAVEX9000 AIN16_C1数据11", _
            "763 TALDAVEX9000 AIN16_C1数据12", _
            "764 TALDAVEX9000 AIN16_C1数据13", _
            "765 TALDAVEX9000 AIN16_C1数据14", _
            "766 TALDAVEX9000 AIN16_C1数据15", _
            "767 TALDAVEX9000 AIN16_C1数据16", _
            "768 TALDAVEX9000 AIN16_C2数据1", _
            "769 TALDAVEX9000 AIN16_C2数据2", _
            "770 TALDAVEX9000 AIN16_C2数据3", _
            "771 TALDAVEX9000 AIN16_C2数据4", _
            "772 TALDAVEX9000 AIN16_C2数据5", _
            "773 TALDAVEX9000 AIN16_C2数据6", _
            "774 TALDAVEX9000 AIN16_C2数据7", _
            "775 TALDAVEX9000 AIN16_C2数据8", _
            "776 TALDAVEX9000 AIN16_C2数据9", _
            "777 TALDAVEX9000 AIN16_C2数据10", _
            "778 TALDAVEX9000 AIN16_C2数据11", _
            "779 TALDAVEX9000 AIN16_C2数据12", _
            "780 TALDAVEX9000 AIN16_C2数据13", _
            "781 TALDAVEX9000 AIN16_C2数据14", _
            "782 TALDAVEX9000 AIN16_C2数据15", _
            "783 TALDAVEX9000 AIN16_C2数据16", _
            "784 TALDAVEX9000 AIN16_PT1数据1", _
            "785 TALDAVEX9000 AIN16_PT1数据2", _
            "786 TALDAVEX9000 AIN16_PT1数据3", _
            "787 TALDAVEX9000 AIN16_PT1数据4", _
            "788 TALDAVEX9000 AIN16_PT1数据5", _
            "789 TALDAVEX9000 AIN16_PT1数据6", _
            "790 TALDAVEX9000 AIN16_PT1数据7", _
            "791 TALDAVEX9000 AIN16_PT1数据8", _
            "792 TALDAVEX9000 AIN16_PT1数据9", _
            "793 TALDAVEX9000 AIN16_PT1数据10", _
            "794 TALDAVEX9000 AIN16_PT1数据11", _
            "795 TALDAVEX9000 AIN16_PT1数据12", _
            "796 TALDAVEX9000 AIN16_PT1数据13", _
            "797 TALDAVEX9000 AIN16_PT1数据14", _
            "798 TALDAVEX9000 AIN16_PT1数据15", _
            "799 TALDAVEX9000 AIN16_PT1数据16", _
            "800 TALDAVEX9000 AIN16_PT2数据1", _
            "801 TALDAVEX9000 AIN16_PT2数据2", _
            "802 TALDAVEX9000 AIN16_PT2数据3", _
            "803 TALDAVEX9000 AIN16_PT2数据4", _
            "804 TALDAVEX9000 AIN16_PT2数据5", _
            "805 TALDAVEX9000 AIN16_PT2数据6", _
            "806 TALDAVEX9000 AIN16_PT2数据7", _
            "807 TALDAVEX9000 AIN16_PT2数据8", _
            "808 TALDAVEX9000 AIN16_PT2数据9", _
            "809 TALDAVEX9000 AIN16_PT2数据10", _
            "810 TALDAVEX9000 AIN16_PT2数据11", _
            "811 TALDAVEX9000 AIN16_PT2数据12", _
            "812 TALDAVEX9000 AIN16_PT2数据13", _
            "813 TALDAVEX9000 AIN16_PT2数据14", _
            "814 TALDAVEX9000 AIN16_PT2数据15", _
            "815 TALDAVEX9000 AIN16_PT2数据16", _
            "816 TALDAVEX9000 AIN16_M01-1数据1", _
            "817 TALDAVEX9000 AIN16_M01-1数据2", _
            "818 TALDAVEX9000 AIN16_M01-1数据3", _
            "819 TALDAVEX9000 AIN16_M01-1数据4", _
            "820 TALDAVEX9000 AIN16_M01-1数据5", _
            "821 TALDAVEX9000 AIN16_M01-1数据6", _
            "822 TALDAVEX9000 AIN16_M01-1数据7", _
            "823 TALDAVEX9000 AIN16_M01-1数据8", _
            "824 TALDAVEX9000 AIN16_M01-1数据9", _
            "825 TALDAVEX9000 AIN16_M01-1数据10", _
            "826 TALDAVEX9000 AIN16_M01-1数据11", _
            "827 TALDAVEX9000 AIN16_M01-1数据12", _
            "828 TALDAVEX9000 AIN16_M01-1数据13", _
            "829 TALDAVEX9000 AIN16_M01-1数据14", _
            "830 TALDAVEX9000 AIN16_M01-1数据15", _
            "831 TALDAVEX9000 AIN16_M01-1数据16", _
            "832 TALDAVEX9000 AIN16_M01-2数据1", _
            "833 TALDAVEX9000 AIN16_M01-2数据2", _
            "834 TALDAVEX9000 AIN16_M01-2数据3", _
            "835 TALDAVEX9000 AIN16_M01-2数据4", _
            "836 TALDAVEX9000 AIN16_M01-2数据5", _
            "837 TALDAVEX9000 AIN16_M01-2数据6", _
            "838 TALDAVEX9000 AIN16_M01-2数据7", _
            "839 TALDAVEX9000 AIN16_M01-2数据8", _
            "840 TALDAVEX9000 AIN16_M01-2数据9", _
            "841 TALDAVEX9000 AIN16_M01-2数据10", _
            "842 TALDAVEX9000 AIN16_M01-2数据11", _
            "843 TALDAVEX9000 AIN16_M01-2数据12", _
            "844 TALDAVEX9000 AIN16_M01-2数据13", _
            "845 TALDAVEX9000 AIN16_M01-2数据14", _
            "846 TALDAVEX9000 AIN16_M01-2数据15", _
            "847 TALDAVEX9000 AIN16_M01-2数据16", _
            "848 TALDAVEX9000 传感器1-8高报警停机(AIN24-1)", _
            "849 TALDAVEX9000 传感器1低报警停机(AIN24-1)", _
            "850 TALDAVEX9000 传感器9-16高报警停机(AIN24-2)", _
            "851 TALDAVEX9000 传感器9低报警停机(AIN24-2)", _
            "852 TALDAVEX9000 传感器1-8高报警停机(AIN16M01-1)", _
            "853 TALDAVEX9000 传感器1低报警停机(AIN16M01-1)", _
            "854 TALDAVEX9000 传感器9-16高报警停机(AIN16M01-2)", _
            "855 TALDAVEX9000 传感器9低报警停机(AIN16M01-2)", _
            "856 保留", _
            "857 保留", _
            "858 保留", _
            "859 保留", _
            "860 TALDAVEX9000 传感器1-4开路警告(AIN24-1)", _
            "861 TALDAVEX9000 传感器1高警告(AIN24-1)", _
            "862 TALDAVEX9000 传感器1低警告(AIN24-1)", _
            "863 保留", _
            "864 TALDAVEX9000 传感器1-4开路警告(AIN24-2)", _
            "865 TALDAVEX9000 传感器1高警告(AIN24-2)", _
            "866 TALDAVEX9000 传感器1低警告(AIN24-2)", _
            "867 保留", _
            "868 保留", _
            "869 TALDAVEX9000 AIN16M01-1传感器警告报警1", _
            "870 TALDAVEX9000 AIN16M01-1传感器警告报警2", _
            "871 TALDAVEX9000 AIN16M01-1传感器警告报警3", _
            "872 TALDAVEX9000 AIN16M01-1传感器警告报警4", _
            "873 TALDAVEX9000 AIN16M01-2传感器警告报警1", _
            "874 TALDAVEX9000 AIN16M01-2传感器警告报警2", _
            "875 TALDAVEX9000 AIN16M01-2传感器警告报警3", _
            "876 TALDAVEX9000 AIN16M01-2传感器警告报警4", _
            "877 保留", _
            "878 保留", _
            "879 保留", _
            "880 TALDAVEX9000 SPN个数", _
            "881 TALDAVEX9000 AIN8使能", _
            "882 TALDAVEX9000 AIN8传感器警告报警1", _
            "883 TALDAVEX9000 AIN8传感器警告报警2", _
            "884 TALDAVEX9000 AIN8传感器1-2类型", _
            "885 TALDAVEX9000 AIN8传感器3-4类型", _
            "886 TALDAVEX9000 AIN8传感器5-6类型", _
            "887 TALDAVEX9000 AIN8传感器7-8类型", _
            "888 TALDAVEX9000 AIN8数据1", _
            "889 TALDAVEX9000 AIN8数据2", _
            "890 TALDAVEX9000 AIN8数据3", _
            "891 TALDAVEX9000 AIN8数据4", _
            "892 TALDAVEX9000 AIN8数据5", _
            "893 TALDAVEX9000 AIN8数据6", _
            "894 TALDAVEX9000 AIN8数据7", _
            "895 TALDAVEX9000 AIN8数据8", _
            "896 保留", _
            "897 保留", _
            "898 保留", _
            "899 保留", _
            "900 保留", _
            "901 保留", _
            "902 保留", _
            "903 保留", _
            "904 保留", _
            "905 保留", _
            "906 保留", _
            "907 保留", _
            "908 保留", _
            "909 保留", _
            "910 保留", _
            "911 保留", _
            "912 保留", _
            "913 保留", _
            "914 保留", _
            "915 保留", _
            "916 保留", _
            "917 保留", _
            "918 保留", _
            "919 保留", _
            "920 保留", _
            "921 保留", _
            "922 保留", _
            "923 保留", _
            "924 保留", _
            "925 保留", _
            "926 保留", _
            "927 保留", _
            "928 保留", _
            "929 保留", _
            "930 保留", _
            "931 保留", _
            "932 保留", _
            "933 保留", _
            "934 保留", _
            "935 保留", _
            "936 保留", _
            "937 保留", _
            "938 保留", _
            "939 保留", _
            "940 保留", _
            "941 保留", _
            "942 保留", _
            "943 保留", _
            "944 保留", _
            "945 保留", _
            "946 保留", _
            "947 保留", _
            "948 保留", _
            "949 保留", _
            "950 保留", _
            "951 保留", _
            "952 保留", _
            "953 保留", _
            "954 保留", _
            "955 保留", _
            "956 保留", _
            "957 保留", _
            "958 保留", _
            "959 保留", _
            "960 保留", _
            "961 保留", _
            "962 保留", _
            "963 保留", _
            "964 保留", _
            "965 保留", _
            "966 保留", _
            "967 保留", _
            "968 保留", _
            "969 保留", _
            "970 保留", _
            "971 保留", _
            "972 保留", _
            "973 保留", _
            "974 保留", _
            "975 保留", _
            "976 保留", _
            "977 保留", _
            "978 保留", _
            "979 保留", _
            "980 保留", _
            "981 保留", _
            "982 保留", _
            "983 保留", _
            "984 保留", _
            "985 保留", _
            "986 保留", _
            "987 保留", _
            "988 保留", _
            "989 保留", _
            "990 保留", _
            "991 保留", _
            "992 保留", _
            "993 保留", _
            "994 保留", _
            "995 保留", _
            "996 保留", _
            "997 保留", _
            "998 保留", _
            "999 保留"}

''' <summary>
''' English partner of Def_XY_TALDAVEX9000_Str_RC: 400 elements, and element i is address 600 + i in
''' both. Element 80 is 680, Sensor 9 (AIN16-1), and element 188 is 788, AIN16_PT1 Data 5. Inside
''' the Module this is a shared public field like the other tables.
''' </summary>
Public Def_XY_TALDAVEX9000_Str_RE() As Object = {"600 TALDAVEX9000 Common Alarm", _
            "601 TALDAVEX9000 Stop 1", _
            "602 TALDAVEX9000 Stop 2", _
            "603 保留", _
            "604 TALDAVEX9000 Stop 3", _
            "605 TALDAVEX9000 Stop 4", _
            "606 TALDAVEX9000 Stop 5", _
            "607 TALDAVEX9000 Stop 6", _
            "608 TALDAVEX9000 Stop 7", _
            "609 TALDAVEX9000 Stop 8", _
            "610 TALDAVEX9000 Stop 9", _
            "611 TALDAVEX9000 Stop 10", _
            "612 TALDAVEX9000 Stop 11", _
            "613 TALDAVEX9000 Warning 1", _
            "614 TALDAVEX9000 Warning 2", _
            "615 TALDAVEX9000 Warning 3", _
            "616 TALDAVEX9000 Warning 4", _
            "617 TALDAVEX9000 Warning 5", _
            "618 TALDAVEX9000 Warning 6", _
            "619 TALDAVEX9000 Warning 7", _
            "620 TALDAVEX9000 Warning 8", _
            "621 TALDAVEX9000 Warning 9", _
            "622 TALDAVEX9000 Warning 10", _
            "623 TALDAVEX9000 Warning 11", _
            "624 TALDAVEX9000 Warning 12", _
            "625 TALDAVEX9000 Warning 13", _
            "626 TALDAVEX9000 Warning 14", _
            "627 TALDAVEX9000 Warning 15", _
            "628 TALDAVEX9000 Warning 16", _
            "629 TALDAVEX9000 Warning 17", _
            "630 TALDAVEX9000 Warning 18", _
            "631 TALDAVEX9000 Warning 19", _
            "632 TALDAVEX9000 Status 1", _
            "633 TALDAVEX9000 Status 2", _
            "634 TALDAVEX9000 Status 3", _
            "635 TALDAVEX9000 Speed", _
            "636 TALDAVEX9000 Sensor 1", _
            "637 TALDAVEX9000 Sensor 2", _
            "638 TALDAVEX9000 Sensor 3", _
            "639 TALDAVEX9000 Sensor 4", _
            "640 TALDAVEX9000 Sensor 5", _
            "641 TALDAVEX9000 Sensor 6", _
            "642 TALDAVEX9000 Sensor 7", _
            "643 TALDAVEX9000 Sensor 8", _
            "644 TALDAVEX9000 Battrey 1 Voltage", _
            "645 TALDAVEX9000 Battrey 2 Voltage", _
            "646 TALDAVEX9000 D+ Voltage", _
            "647 TALDAVEX9000 Gen Status", _
            "648 TALDAVEX9000 Gen Delay", _
            "649 TALDAVEX9000 GOV Output PCT", _
            "650 TALDAVEX9000 Remote Start Status", _
            "651 TALDAVEX9000 Remote Start Delay", _
            "652 TALDAVEX9000 Total Running Time(Hour)", _
            "653 TALDAVEX9000 Total Running Time(Moment)", _
            "654 TALDAVEX9000 Total Start Times", _
            "655 TALDAVEX9000 Total Log", _
            "656 TALDAVEX9000 ECU Sensor 1", _
            "657 TALDAVEX9000 ECU Sensor 2", _
            "658 TALDAVEX9000 ECU Sensor 3", _
            "659 TALDAVEX9000 ECU Sensor 4", _
            "660 TALDAVEX9000 ECU Sensor 5", _
            "661 TALDAVEX9000 ECU Sensor 6", _
            "662 TALDAVEX9000 ECU Sensor 7", _
            "663 TALDAVEX9000 ECU Sensor 8", _
            "664 TALDAVEX9000 Fuel Consum.", _
            "665 TALDAVEX9000 Total Fuel Used(H)", _
            "666 TALDAVEX9000 Total Fuel Used(L)", _
            "667 TALDAVEX9000 Software Version", _
            "668 TALDAVEX9000 Battrey 1(RPU560)", _
            "669 TALDAVEX9000 Battrey 2(RPU560)", _
            "670 TALDAVEX9000 Speed(RPU560)", _
            "671 TALDAVEX9000 Status 4", _
            "672 TALDAVEX9000 Sensor 1(AIN16-1)", _
            "673 TALDAVEX9000 Sensor 2(AIN16-1)", _
            "674 TALDAVEX9000 Sensor 3(AIN16-1)", _
            "675 TALDAVEX9000 Sensor 4(AIN16-1)", _
            "676 TALDAVEX9000 Sensor 5(AIN16-1)", _
            "677 TALDAVEX9000 Sensor 6(AIN16-1)", _
            "678 TALDAVEX9000 Sensor 7(AIN16-1)", _
            "679 TALDAVEX9000 Sensor 8(AIN16-1)", _
            "680 TALDAVEX9000 Sensor 9(AIN16-1)", _
            "681 TALDAVEX9000 Sensor 10(AIN16-1)", _
            "682 TALDAVEX9000 Sensor 11(AIN16-1)", _
            "683 TALDAVEX9000 Sensor 12(AIN16-1)", _
            "684 TALDAVEX9000 Sensor 13(AIN16-1)", _
            "685 TALDAVEX9000 Sensor 14(AIN16-1)", _
            "686 TALDAVEX9000 Sensor 15(AIN16-1)", _
            "687 TALDAVEX9000 Sensor 16(AIN16-1)", _
            "688 TALDAVEX9000 Sensor 1(AIN16-2)", _
            "689 TALDAVEX9000 Sensor 2(AIN16-2)", _
            "690 TALDAVEX9000 Sensor 3(AIN16-2)", _
            "691 TALDAVEX9000 Sensor 4(AIN16-2)", _
            "692 TALDAVEX9000 Sensor 5(AIN16-2)", _
            "693 TALDAVEX9000 Sensor 6(AIN16-2)", _
            "694 TALDAVEX9000 Sensor 7(AIN16-2)", _
            "695 TALDAVEX9000 Sensor 8(AIN16-2)", _
            "696 TALDAVEX9000 Sensor 9(AIN16-2)", _
            "697 TALDAVEX9000 Sensor 10(AIN16-2)", _
            "698 TALDAVEX9000 Sensor 11(AIN16-2)", _
            "699 TALDAVEX9000 Sensor 12(AIN16-2)", _
            "700 TALDAVEX9000 Sensor 13(AIN16-2)", _
            "701 TALDAVEX9000 Sensor 14(AIN16-2)", _
            "702 TALDAVEX9000 Sensor 15(AIN16-2)", _
            "703 TALDAVEX9000 Sensor 16(AIN16-2)", _
            "704 TALDAVEX9000 Output 1-16 Status(DOUT16-1)", _
            "705 TALDAVEX9000 Output 1-16 Status(DOUT16-2)", _
            "706 TALDAVEX9000 Input 1-16 Status(DIN16-1)", _
            "707 TALDAVEX9000 Input 1-16 Status(DIN16-2)", _
            "708 TALDAVEX9000 LED1-16 Status(LA16-1)", _
            "709 TALDAVEX9000 LED1-16 Status(LA16-2)", _
            "710 TALDAVEX9000 Module Enable", _
            "711 TALDAVEX9000 Heating Water Output", _
            "712 TALDAVEX9000 ECU_WARN_SPN", _
            "713 TALDAVEX9000 ECU_WARN_SPN", _
            "714 TALDAVEX9000 ECU_WARN_FMI", _
            "715 TALDAVEX9000 Main Screen Pressure", _
            "716 TALDAVEX9000 ECU_SHUTDOWN_SPN", _
            "717 TALDAVEX9000 ECU_SHUTDOWN_SPN", _
            "718 TALDAVEX9000 ECU_SHUTDOWN_FMI", _
            "719 TALDAVEX9000 Main Screen Temp.", _
            "720 TALDAVEX9000 Sensor 1-8 High Stop(AINC1)", _
            "721 TALDAVEX9000 Sensor 1 Low Stop(AINC1)", _
            "722 TALDAVEX9000 Sensor 1-8 High Stop(AINC2)", _
            "723 TALDAVEX9000 Sensor 1 Low Stop(AINC2)", _
            "724 TALDAVEX9000 Sensor 1-8 High Stop(AINPT1)", _
            "725 TALDAVEX9000 Sensor 1 Low Stop(AINPT1)", _
            "726 TALDAVEX9000 Sensor 1-8 High Stop(AINPT2)", _
            "727 TALDAVEX9000 Sensor 1 Low Stop(AINPT2)", _
            "728 TALDAVEX9000 Sensor 1-4 Open Warning(AINC1)", _
            "729 TALDAVEX9000 Sensor 1 High Warning(AINC1)", _
            "730 TALDAVEX9000 Sensor 1 Low Warning(AINC1)", _
            "731 Reserved", _
            "732 TALDAVEX9000 Sensor 1-4 Open Warning(AINC2)", _
            "733 TALDAVEX9000 Sensor 1 High Warning(AINC2)", _
            "734 TALDAVEX9000 Sensor 1 Low Warning(AINC2)", _
            "735 Reserved", _
            "736 TALDAVEX9000 Sensor 1-4 Open Warning(AINPT1)", _
            "737 TALDAVEX9000 Sensor 1 High Warning(AINPT)", _
            "738 TALDAVEX9000 Sensor 1 Low Warning(AINPT)", _
            "739 Reserved", _
            "740 TALDAVEX9000 Sensor 1-4 Open Warning(AINPT2)", _
            "741 TALDAVEX9000 Sensor 1 High Warning(AINPT2)", _
            "742 TALDAVEX9000 Sensor 1 Low Warning(AINPT2)", _
            "743 Reserved", _
            "744 TALDAVEX9000 AINC Speed Enable", _
            "745 TALDAVEX9000 AINC1 Speed 1", _
            "746 TALDAVEX9000 AINC1 Speed 2", _
            "747 TALDAVEX9000 AINC1 Speed 3", _
            "748 TALDAVEX9000 AINC2 Speed 1", _
            "749 TALDAVEX9000 AINC2 Speed 2", _
            "750 TALDAVEX9000 AINC2 Speed 3", _
            "751 Reserved", _
            "752 TALDAVEX9000 AIN16_C1 Data 1", _
            "753 TALDAVEX9000 AIN16_C1 Data 2", _
            "754 TALDAVEX9000 AIN16_C1 Data 3", _
            "755 TALDAVEX9000 AIN16_C1 Data 4", _
            "756 TALDAVEX9000 AIN16_C1 Data 5", _
            "757 TALDAVEX9000 AIN16_C1 Data 6", _
            "758 TALDAVEX9000 AIN16_C1 Data 7", _
            "759 TALDAVEX9000 AIN16_C1 Data 8", _
            "760 TALDAVEX9000 AIN16_C1 Data 9", _
            "761 TALDAVEX9000 AIN16_C1 Data 10", _
            "762 TALDAVEX9000 AIN16_C1 Data 11", _
            "763 TALDAVEX9000 AIN16_C1 Data 12", _
            "764 TALDAVEX9000 AIN16_C1 Data 13", _
            "765 TALDAVEX9000 AIN16_C1 Data 14", _
            "766 TALDAVEX9000 AIN16_C1 Data 15", _
            "767 TALDAVEX9000 AIN16_C1 Data 16", _
            "768 TALDAVEX9000 AIN16_C2 Data 1", _
            "769 TALDAVEX9000 AIN16_C2 Data 2", _
            "770 TALDAVEX9000 AIN16_C2 Data 3", _
            "771 TALDAVEX9000 AIN16_C2 Data 4", _
            "772 TALDAVEX9000 AIN16_C2 Data 5", _
            "773 TALDAVEX9000 AIN16_C2 Data 6", _
            "774 TALDAVEX9000 AIN16_C2 Data 7", _
            "775 TALDAVEX9000 AIN16_C2 Data 8", _
            "776 TALDAVEX9000 AIN16_C2 Data 9", _
            "777 TALDAVEX9000 AIN16_C2 Data 10", _
            "778 TALDAVEX9000 AIN16_C2 Data 11", _
            "779 TALDAVEX9000 AIN16_C2 Data 12", _
            "780 TALDAVEX9000 AIN16_C2 Data 13", _
            "781 TALDAVEX9000 AIN16_C2 Data 14", _
            "782 TALDAVEX9000 AIN16_C2 Data 15", _
            "783 TALDAVEX9000 AIN16_C2 Data 16", _
            "784 TALDAVEX9000 AIN16_PT1 Data 1", _
            "785 TALDAVEX9000 AIN16_PT1 Data 2", _
            "786 TALDAVEX9000 AIN16_PT1 Data 3", _
            "787 TALDAVEX9000 AIN16_PT1 Data 4", _
            "788 TALDAVEX9000 AIN16_PT1 Data 5", _
            "789 TALDAVEX9000 AIN16_PT1 Data 6", _
            "790 TALDAVEX9000 AIN16_PT1 Data 7", _
            "791 TALDAVEX9000 AIN16_PT1 Data 8", _
            "792 TALDAVEX9000 AIN16_PT1 Data 9", _
            "793 TALDAVEX9000 AIN16_PT1 Data 10", _
            "794 TALDAVEX9000 AIN16_PT1 Data 11", _
            "795 TALDAVEX9000 AIN16_PT1 Data 12", _
            "796 TALDAVEX9000 AIN16_PT1 Data 13", _
            "797 TALDAVEX9000 AIN16_PT1 Data 14", _
            "798 TALDAVEX9000 AIN16_PT1 Data 15", _
            "799 TALDAVEX9000 AIN16_PT1 Data 16", _
            "800 TALDAVEX9000 AIN16_PT2 Data 1", _
            "801 TALDAVEX9000 AIN16_PT2 Data 2", _
            "802 TALDAVEX9000 AIN16_PT2 Data 3", _
            "803 TALDAVEX9000 AIN16_PT2 Data 4", _
            "804 TALDAVEX9000 AIN16_PT2 Data 5", _
            "805 TALDAVEX9000 AIN16_PT2 Data 6", _
            "806 TALDAVEX9000 AIN16_PT2 Data 7", _
            "807 TALDAVEX9000 AIN16_PT2 Data 8", _
            "808 TALDAVEX9000 AIN16_PT2 Data 9", _
            "809 TALDAVEX9000 AIN16_PT2 Data 10", _
            "810 TALDAVEX9000 AIN16_PT2 Data 11", _
            "811 TALDAVEX9000 AIN16_PT2 Data 12", _
            "812 TALDAVEX9000 AIN16_PT2 Data 13", _
            "813 TALDAVEX9000 AIN16_PT2 Data 14", _
            "814 TALDAVEX9000 AIN16_PT2 Data 15", _
            "815 TALDAVEX9000 AIN16_PT2 Data 16", _
            "816 TALDAVEX9000 AIN16_M01-1 Data 1", _
            "817 TALDAVEX9000 AIN16_M01-1 Data 2", _
            "818 TALDAVEX9000 AIN16_M01-1 Data 3", _
            "819 TALDAVEX9000 AIN16_M01-1 Data 4", _
            "820 TALDAVEX9000 AIN16_M01-1 Data 5", _
            "821 TALDAVEX9000 AIN16_M01-1 Data 6", _
            "822 TALDAVEX9000 AIN16_M01-1 Data 7", _
            "823 TALDAVEX9000 AIN16_M01-1 Data 8", _
            "824 TALDAVEX9000 AIN16_M01-1 Data 9", _
            "825 TALDAVEX9000 AIN16_M01-1 Data 10", _
            "826 TALDAVEX9000 AIN16_M01-1 Data 11", _
            "827 TALDAVEX9000 AIN16_M01-1 Data 12", _
            "828 TALDAVEX9000 AIN16_M01-1 Data 13", _
            "829 TALDAVEX9000 AIN16_M01-1 Data 14", _
            "830 TALDAVEX9000 AIN16_M01-1 Data 15", _
            "831 TALDAVEX9000 AIN16_M01-1 Data 16", _
            "832 TALDAVEX9000 AIN16_M01-2 Data 1", _
            "833 TALDAVEX9000 AIN16_M01-2 Data 2", _
            "834 TALDAVEX9000 AIN16_M01-2 Data 3", _
            "835 TALDAVEX9000 AIN16_M01-2 Data 4", _
            "836 TALDAVEX9000 AIN16_M01-2 Data 5", _
            "837 TALDAVEX9000 AIN16_M01-2 Data 6", _
            "838 TALDAVEX9000 AIN16_M01-2 Data 7", _
            "839 TALDAVEX9000 AIN16_M01-2 Data 8", _
            "840 TALDAVEX9000 AIN16_M01-2 Data 9", _
            "841 TALDAVEX9000 AIN16_M01-2 Data 10", _
            "842 TALDAVEX9000 AIN16_M01-2 Data 11", _
            "843 TALDAVEX9000 AIN16_M01-2 Data 12", _
            "844 TALDAVEX9000 AIN16_M01-2 Data 13", _
            "845 TALDAVEX9000 AIN16_M01-2 Data 14", _
            "846 TALDAVEX9000 AIN16_M01-2 Data 15", _
            "847 TALDAVEX9000 AIN16_M01-2 Data 16", _
            "848 TALDAVEX9000 Sensor 1-8 High Stop(AIN24-1)", _
            "849 TALDAVEX9000 Sensor 1 Low Stop(AIN24-1)", _
            "850 TALDAVEX9000 Sensor 9-16 High Stop(AIN24-2)", _
            "851 TALDAVEX9000 Sensor 9 Low Stop(AIN24-2)", _
            "852 TALDAVEX9000 Sensor 1-8 High Stop(AIN16M01-1)", _
            "853 TALDAVEX9000 Sensor 1 Low Stop(AIN16M01-1)", _
            "854 TALDAVEX9000 Sensor 9-16 High Stop(AIN16M01-2)", _
            "855 TALDAVEX9000 Sensor 9 Low Stop(AIN16M01-2)", _
            "856 Reserved", _
            "857 Reserved", _
            "858 Reserved", _
            "859 Reserved", _
            "860 TALDAVEX9000 Sensor 1-4 Open Warning(AIN24-1)", _
            "861 TALDAVEX9000 Sensor 1 High Warning(AIN24-1)", _
            "862 TALDAVEX9000 Sensor 1 Low Warning(AIN24-1)", _
            "863 Reserved", _
            "864 TALDAVEX9000 Sensor 1-4 Open Warning(AIN24-2)", _
            "865 TALDAVEX9000 Sensor 1 High Warning(AIN24-2)", _
            "866 TALDAVEX9000 Sensor 1 Low Warning(AIN24-2)", _
            "867 Reserved", _
            "868 Reserved", _
            "869 TALDAVEX9000 AIN16M01-1 Warning 1", _
            "870 TALDAVEX9000 AIN16M01-1 Warning 2", _
            "871 TALDAVEX9000 AIN16M01-1 Warning 3", _
            "872 TALDAVEX9000 AIN16M01-1 Warning 4", _
            "873 TALDAVEX9000 AIN16M01-2 Warning 1", _
            "874 TALDAVEX9000 AIN16M01-2 Warning 2", _
            "875 TALDAVEX9000 AIN16M01-2 Warning 3", _
            "876 TALDAVEX9000 AIN16M01-2 Warning 4", _
            "877 Reserved", _
            "878 Reserved", _
            "879 Reserved", _
            "880 TALDAVEX9000 SPN Number", _
            "881 TALDAVEX9000 AIN8 Enable", _
            "882 TALDAVEX9000 AIN8 Warning 1", _
            "883 TALDAVEX9000 AIN8 Warning 2", _
            "884 TALDAVEX9000 AIN8 Sensor 1-2 Type", _
            "885 TALDAVEX9000 AIN8 Sensor 3-4 Type", _
            "886 TALDAVEX9000 AIN8 Sensor 5-6 Type", _
            "887 TALDAVEX9000 AIN8 Sensor 7-8 Type", _
            "888 TALDAVEX9000 AIN8 Data 1", _
            "889 TALDAVEX9000 AIN8 Data 2", _
            "890 TALDAVEX9000 AIN8 Data 3", _
            "891 TALDAVEX9000 AIN8 Data 4", _
            "892 TALDAVEX9000 AIN8 Data 5", _
            "893 TALDAVEX9000 AIN8 Data 6", _
            "894 TALDAVEX9000 AIN8 Data 7", _
            "895 TALDAVEX9000 AIN8 Data 8", _
            "896 Reserved", _
            "897 Reserved", _
            "898 Reserved", _
            "899 Reserved", _
            "900 Reserved", _
            "901 Reserved", _
            "902 Reserved", _
            "903 Reserved", _
            "904 Reserved", _
            "905 Reserved", _
            "906 Reserved", _
            "907 Reserved", _
            "908 Reserved", _
            "909 Reserved", _
            "910 Reserved", _
            "911 Reserved", _
            "912 Reserved", _
            "913 Reserved", _
            "914 Reserved", _
            "915 Reserved", _
            "916 Reserved", _
            "917 Reserved", _
            "918 Reserved", _
            "919 Reserved", _
            "920 Reserved", _
            "921 Reserved", _
            "922 Reserved", _
            "923 Reserved", _
            "924 Reserved", _
            "925 Reserved", _
            "926 Reserved", _
            "927 Reserved", _
            "928 Reserved", _
            "929 Reserved", _
            "930 Reserved", _
            "931 Reserved", _
            "932 Reserved", _
            "933 Reserved", _
            "934 Reserved", _
            "935 Reserved", _
            "936 Reserved", _
            "937 Reserved", _
            "938 Reserved", _
            "939 Reserved", _
            "940 Reserved", _
            "941 Reserved", _
            "942 Reserved", _
            "943 Reserved", _
            "944 Reserved", _
            "945 Reserved", _
            "946 Reserved", _
            "947 Reserved", _
            "948 Reserved", _
            "949 Reserved", _
            "950 Reserved", _
            "951 Reserved", _
            "952 Reserved", _
            "953 Reserved", _
            "954 Reserved", _
            "955 Reserved", _
            "956 Reserved", _
            "957 Reserved", _
            "958 Reserved", _
            "959 Reserved", _
            "960 Reserved", _
            "961 Reserved", _
            "962 Reserved", _
            "963 Reserved", _
            "964 Reserved", _
            "965 Reserved", _
            "966 Reserved", _
            "967 Reserved", _
            "968 Reserved", _
            "969 Reserved", _
            "970 Reserved", _
            "971 Reserved", _
            "972 Reserved", _
            "973 Reserved", _
            "974 Reserved", _
            "975 Reserved", _
            "976 Reserved", _
            "977 Reserved", _
            "978 Reserved", _
            "979 Reserved", _
            "980 Reserved", _
            "981 Reserved", _
            "982 Reserved", _
            "983 Reserved", _
            "984 Reserved", _
            "985 Reserved", _
            "986 Reserved", _
            "987 Reserved", _
            "988 Reserved", _
            "989 Reserved", _
            "990 Reserved", _
            "991 Reserved", _
            "992 Reserved", _
            "993 Reserved", _
            "994 Reserved", _
            "995 Reserved", _
            "996 Reserved", _
            "997 Reserved", _
            "998 Reserved", _
            "999 Reserved"}

        ''' <summary>
        ''' Labels for addresses 000 to 599, 600 elements, with the index equal to the address, so
        ''' index 600 or more is out of range. Here one space always separates the number from the
        ''' name. The harmonic labels come in six runs of 22 addresses, in the order A, B, C voltage
        ''' and then A, B, C current. Harmonic n of run r (r from 0 to 5) is at 235 + 22r + n - 1,
        ''' so phase B current, run 4, harmonic 5 is 235 + 88 + 4 = 327. 重载k状态 is at 456 + 2(k - 1)
        ''' for k from 1 to 4, and at 498 + 2(k - 5) for k from 5 to 20. Its 延时 label is at that
        ''' address + 1.
        ''' </summary>
        Public Def_XY_HGM9420N_Str_RC() As Object = _
                                                {"000 公共报警数据1", _
                            "001 公共报警数据2", _
                            "002 跳闸停机报警数据1", _
                            "003 跳闸停机报警数据2", _
                            "004 跳闸停机报警数据3", _
                            "005 跳闸停机报警数据4", _
                            "006 跳闸停机报警数据5", _
                            "007 跳闸停机报警数据6", _
                            "008 跳闸停机报警数据7", _
                            "009 跳闸停机报警数据8", _
                            "010 跳闸报警数据1", _
                            "011 跳闸报警数据2", _
                            "012 跳闸报警数据3", _
                            "013 跳闸报警数据4", _
                            "014 跳闸报警数据5", _
                            "015 跳闸报警数据6", _
                            "016 跳闸报警数据7", _
                            "017 警告报警数据1", _
                            "018 警告报警数据2", _
                            "019 警告报警数据3", _
                            "020 警告报警数据4", _
                            "021 警告报警数据5", _
                            "022 警告报警数据6", _
                            "023 警告报警数据7", _
                            "024 警告报警数据8", _
                            "025 闭锁报警数据1", _
                            "026 闭锁报警数据2", _
                            "027 闭锁报警数据3", _
                            "028 闭锁报警数据4", _
                            "029 闭锁报警数据5", _
                            "030 闭锁报警数据6", _
                            "031 闭锁报警数据7", _
                            "032 指示数据1", _
                            "033 指示数据2", _
                            "034 指示数据3", _
                            "035 指示数据4", _
                            "036 状态数据1", _
                            "037 状态数据2", _
                            "038 状态数据3", _
                            "039 状态数据4", _
                            "040 状态数据5", _
                            "041 状态数据6", _
                            "042 状态数据7", _
                            "043 状态数据8", _
                            "044 状态数据9", _
                            "045 保留1", _
                            "046 有效数据1", _
                            "047 有效数据2", _
                            "048 有效数据3", _
                            "049 安全跳闸停机数据1", _
                            "050 安全跳闸停机数据2", _
                            "051 安全跳闸停机数据3", _
                            "052 安全跳闸停机数据4", _
                            "053 安全跳闸停机数据5", _
                            "054 安全跳闸停机数据6", _
                            "055 安全跳闸停机数据7", _
                            "056 安全跳闸停机数据8", _
                            "057 安全跳闸停机数据9", _
                            "058 安全跳闸停机数据10", _
                            "059 安全跳闸停机数据11", _
                            "060 安全跳闸停机数据12", _
                            "061 安全跳闸停机数据13", _
                            "062 安全跳闸停机数据14", _
                            "063 安全跳闸停机数据15", _
                            "064 母排UAB", _
                            "065 母排UBC", _
                            "066 母排UCA", _
                            "067 母排UA", _
                            "068 母排UB", _
                            "069 母排UC", _
                            "070 母排UA相位", _
                            "071 母排UB相位", _
                            "072 母排UC相位", _
                            "073 母排频率", _
                            "074 保留2", _
                            "075 保留3", _
                            "076 母排频率变化率", _
                            "077 母排相位变化值", _
                            "078 保留4", _
                            "079 保留5", _
                            "080 保留6", _
                            "081 保留7", _
                            "082 调频输入电压", _
                            "083 调压输入电压", _
                            "084 发电UAB", _
                            "085 发电UBC", _
                            "086 发电UCA", _
                            "087 发电UA", _
                            "088 发电UB", _
                            "089 发电UC", _
                            "090 发电UA相位", _
                            "091 发电UB相位", _
                            "092 发电UC相位", _
                            "093 发电频率", _
                            "094 保留8", _
                            "095 保留9", _
                            "096 电压差", _
                            "097 频率差", _
                            "098 相位差", _
                            "099 当前发电有功百分比", _
                            "100 目标发电有功百分比", _
                            "101 当前发电无功百分比", _
                            "102 目标发电无功百分比", _
                            "103 GOV输出百分比", _
                            "104 AVR输出百分比", _
                            "105 保留10", _
                            "106 A相电流", _
                            "107 B相电流", _
                            "108 C相电流", _
                            "109 保留11", _
                            "110 A相电流相位", _
                            "111 B相电流相位", _
                            "112 C相电流相位", _
                            "113 保留12", _
                            "114 A相有功功率", _
                            "115 A相有功功率", _
                            "116 B相有功功率", _
                            "117 B相有功功率", _
                            "118 C相有功功率", _
                            "119 C相有功功率", _
                            "120 总有功功率", _
                            "121 总有功功率", _
                            "122 A相无功功率", _
                            "123 A相无功功率", _
                            "124 B相无功功率", _
                            "125 B相无功功率", _
                            "126 C相无功功率", _
                            "127 C相无功功率", _
                            "128 总无功功率", _
                            "129 总无功功率", _
                            "130 A相视在功率", _
                            "131 A相视在功率", _
                            "132 B相视在功率", _
                            "133 B相视在功率", _
                            "134 C相视在功率", _
                            "135 C相视在功率", _
                            "136 总视在功率", _
                            "137 总视在功率", _
                            "138 A相功率因数", _
                            "139 B相功率因数", _
                            "140 C相功率因数", _
                            "141 平均功率因数", _
                            "142 不平衡电流百分比", _
                            "143 保留13", _
                            "144 不平衡电流", _
                            "145 保留14", _
                            "146 电池电压", _
                            "147 系统状态", _
                            "148 延时", _
                            "149 开关状态", _
                            "150 延时", _
                            "151 开机状态", _
                            "152 开机延时", _
                            "153 保留15", _
                            "154 保留16", _
                            "155 保留17", _
                            "156 累计运行小时低", _
                            "157 累计运行小时高", _
                            "158 保留18", _
                            "159 累计开机次数", _
                            "160 累计电能Kwh低", _
                            "161 累计电能Kwh高", _
                            "162 累计电能Kvarh低", _
                            "163 累计电能Kvarh高", _
                            "164 累计电能KVAh低", _
                            "165 累计电能KVAh高", _
                            "166 累计电能NKwh低", _
                            "167 累计电能NKwh高", _
                            "168 多机组总无功功率低", _
                            "169 多机组总无功功率高", _
                            "170 多机组总有功功率低", _
                            "171 多机组总有功功率高", _
                            "172 控制器型号", _
                            "173 控制器软件版本", _
                            "174 控制器硬件版本", _
                            "175 发布年", _
                            "176 发布月", _
                            "177 发布日", _
                            "178 保留19", _
                            "179 保留20", _
                            "180 控制器时间：年", _
                            "181 控制器时间：月", _
                            "182 控制器时间：日", _
                            "183 控制器时间：星期", _
                            "184 控制器时间：时", _
                            "185 控制器时间：分", _
                            "186 控制器时间：秒", _
                            "187 模块MSC ID", _
                            "188 模块优先级", _
                            "189 模块总数", _
                            "190 合闸机组数", _
                            "191 保留21", _
                            "192 母排模块总数", _
                            "193 模块类型", _
                            "194 机组剩余功率", _
                            "195 保留22", _
                            "196 机组请求功率", _
                            "197 保留23", _
                            "198 母排剩余功率低", _
                            "199 母排剩余功率高", _
                            "200 母排请求功率低", _
                            "201 母排请求功率高", _
                            "202 母排总功率低", _
                            "203 母排总功率高", _
                            "204 正常机组数", _
                            "205 MSC开机数", _
                            "206 有功不平衡百分比", _
                            "207 无功不平衡百分比", _
                            "208 HMP300有功百分比(重载反馈有功百分比)", _
                            "209 HMP300无功百分比", _
                            "210 HMP300额定有功", _
                            "211 HMP300额定无功", _
                            "212 保留24", _
                            "213 DG总无功功率1", _
                            "214 DG总无功功率2", _
                            "215 DG总有功功率1", _
                            "216 DG总有功功率2", _
                            "217 DG总视在功率1", _
                            "218 DG总视在功率2", _
                            "219 DG总剩余有功功率1", _
                            "220 DG总剩余有功功率2", _
                            "221 DG总剩余无功功率1", _
                            "222 DG总剩余无功功率2", _
                            "223 保留25", _
                            "224 保留26", _
                            "225 保留27", _
                            "226 保留28", _
                            "227 SG总数", _
                            "228 机组最大输出百分比", _
                            "229 A相电压波形失真度", _
                            "230 B相电压波形失真度", _
                            "231 C相电压波形失真度", _
                            "232 A相电流波形失真度", _
                            "233 B相电流波形失真度", _
                            "234 C相电流波形失真度", _
                            "235 A相电压单次谐波1", _
                            "236 A相电压单次谐波2", _
                            "237 A相电压单次谐波3", _
                            "238 A相电压单次谐波4", _
                            "239 A相电压单次谐波5", _
                            "240 A相电压单次谐波6", _
                            "241 A相电压单次谐波7", _
                            "242 A相电压单次谐波8", _
                            "243 A相电压单次谐波9", _
                            "244 A相电压单次谐波10", _
                            "245 A相电压单次谐波11", _
                            "246 A相电压单次谐波12", _
                            "247 A相电压单次谐波13", _
                            "248 A相电压单次谐波14", _
                            "249 A相电压单次谐波15", _
                            "250 A相电压单次谐波16", _
                            "251 A相电压单次谐波17", _
                            "252 A相电压单次谐波18", _
                            "253 A相电压单次谐波19", _
                            "254 A相电压单次谐波20", _
                            "255 A相电压单次谐波21", _
                            "256 A相电压单次谐波22", _
                            "257 B相电压单次谐波1", _
                            "258 B相电压单次谐波2", _
                            "259 B相电压单次谐波3", _
                            "260 B相电压单次谐波4", _
                            "261 B相电压单次谐波5", _
                            "262 B相电压单次谐波6", _
                            "263 B相电压单次谐波7", _
                            "264 B相电压单次谐波8", _
                            "265 B相电压单次谐波9", _
                            "266 B相电压单次谐波10", _
                            "267 B相电压单次谐波11", _
                            "268 B相电压单次谐波12", _
                            "269 B相电压单次谐波13", _
                            "270 B相电压单次谐波14", _
                            "271 B相电压单次谐波15", _
                            "272 B相电压单次谐波16", _
                            "273 B相电压单次谐波17", _
                            "274 B相电压单次谐波18", _
                            "275 B相电压单次谐波19", _
                            "276 B相电压单次谐波20", _
                            "277 B相电压单次谐波21", _
                            "278 B相电压单次谐波22", _
                            "279 C相电压单次谐波1", _
                            "280 C相电压单次谐波2", _
                            "281 C相电压单次谐波3", _
                            "282 C相电压单次谐波4", _
                            "283 C相电压单次谐波5", _
                            "284 C相电压单次谐波6", _
                            "285 C相电压单次谐波7", _
                            "286 C相电压单次谐波8", _
                            "287 C相电压单次谐波9", _
                            "288 C相电压单次谐波10", _
                            "289 C相电压单次谐波11", _
                            "290 C相电压单次谐波12", _
                            "291 C相电压单次谐波13", _
                            "292 C相电压单次谐波14", _
                            "293 C相电压单次谐波15", _
                            "294 C相电压单次谐波16", _
                            "295 C相电压单次谐波17", _
                            "296 C相电压单次谐波18", _
                            "297 C相电压单次谐波19", _
                            "298 C相电压单次谐波20", _
                            "299 C相电压单次谐波21", _
                            "300 C相电压单次谐波22", _
                            "301 A相电流单次谐波1", _
                            "302 A相电流单次谐波2", _
                            "303 A相电流单次谐波3", _
                            "304 A相电流单次谐波4", _
                            "305 A相电流单次谐波5", _
                            "306 A相电流单次谐波6", _
                            "307 A相电流单次谐波7", _
                            "308 A相电流单次谐波8", _
                            "309 A相电流单次谐波9", _
                            "310 A相电流单次谐波10", _
                            "311 A相电流单次谐波11", _
                            "312 A相电流单次谐波12", _
                            "313 A相电流单次谐波13", _
                            "314 A相电流单次谐波14", _
                            "315 A相电流单次谐波15", _
                            "316 A相电流单次谐波16", _
                            "317 A相电流单次谐波17", _
                            "318 A相电流单次谐波18", _
                            "319 A相电流单次谐波19", _
                            "320 A相电流单次谐波20", _
                            "321 A相电流单次谐波21", _
                            "322 A相电流单次谐波22", _
                            "323 B相电流单次谐波1", _
                            "324 B相电流单次谐波2", _
                            "325 B相电流单次谐波3", _
                            "326 B相电流单次谐波4", _
                            "327 B相电流单次谐波5", _
                            "328 B相电流单次谐波6", _
                            "329 B相电流单次谐波7", _
                            "330 B相电流单次谐波8", _
                            "331 B相电流单次谐波9", _
                            "332 B相电流单次谐波10", _
                            "333 B相电流单次谐波11", _
                            "334 B相电流单次谐波12", _
                            "335 B相电流单次谐波13", _
                            "336 B相电流单次谐波14", _
                            "337 B相电流单次谐波15", _
                            "338 B相电流单次谐波16", _
                            "339 B相电流单次谐波17", _
                            "340 B相电流单次谐波18", _
                            "341 B相电流单次谐波19", _
                            "342 B相电流单次谐波20", _
                            "343 B相电流单次谐波21", _
                            "344 B相电流单次谐波22", _
                            "345 C相电流单次谐波1", _
                            "346 C相电流单次谐波2", _
                            "347 C相电流单次谐波3", _
                            "348 C相电流单次谐波4", _
                            "349 C相电流单次谐波5", _
                            "350 C相电流单次谐波6", _
                            "351 C相电流单次谐波7", _
                            "352 C相电流单次谐波8", _
                            "353 C相电流单次谐波9", _
                            "354 C相电流单次谐波10", _
                            "355 C相电流单次谐波11", _
                            "356 C相电流单次谐波12", _
                            "357 C相电流单次谐波13", _
                            "358 C相电流单次谐波14", _
                            "359 C相电流单次谐波15", _
                            "360 C相电流单次谐波16", _
                            "361 C相电流单次谐波17", _
                            "362 C相电流单次谐波18", _
                            "363 C相电流单次谐波19", _
                            "364 C相电流单次谐波20", _
                            "365 C相电流单次谐波21", _
                            "366 C相电流单次谐波22", _
                            "367 DG开关合闸状态", _
                            "368 SG开关合闸状态", _
                            "369 保留29", _
                            "370 备用机组个数", _
                            "371 备用机组ID1", _
                            "372 备用机组ID2", _
                            "373 备用机组ID3", _
                            "374 备用机组ID4", _
                            "375 备用机组ID5", _
                            "376 备用机组ID6", _
                            "377 备用机组ID7", _
                            "378 备用机组ID8", _
                            "379 备用机组ID9", _
                            "380 备用机组ID10", _
                            "381 备用机组ID11", _
                            "382 备用机组ID12", _
                            "383 备用机组ID13", _
                            "384 备用机组ID14", _
                            "385 备用机组ID15", _
                            "386 备用机组ID16", _
                            "387 保留387", _
                            "388 保留388", _
                            "389 保留389", _
                            "390 保留390", _
                            "391 保留391", _
                            "392 保留392", _
                            "393 保留393", _
                            "394 保留394", _
                            "395 保留395", _
                            "396 保留396", _
                            "397 保留397", _
                            "398 保留398", _
                            "399 保留399", _
                            "400 保留400", _
                            "401 保留401", _
                            "402 保留402", _
                            "403 保留403", _
                            "404 保留404", _
                            "405 保留405", _
                            "406 跳闸停机报警数据9", _
                            "407 跳闸停机报警数据10", _
                            "408 跳闸停机报警数据11", _
                            "409 跳闸报警数据8", _
                            "410 跳闸报警数据9", _
                            "411 跳闸报警数据10", _
                            "412 警告报警数据9", _
                            "413 警告报警数据10", _
                            "414 警告报警数据11", _
                            "415 闭锁报警数据8", _
                            "416 闭锁报警数据9", _
                            "417 闭锁报警数据10", _
                            "418 安全跳闸停机数据16", _
                            "419 安全跳闸停机数据17", _
                            "420 安全跳闸停机数据18", _
                            "421 安全跳闸数据1", _
                            "422 安全跳闸数据2", _
                            "423 安全跳闸数据3", _
                            "424 岸电状态(主发+岸电模式有效)", _
                            "425 岸电状态延时(主发+岸电模式有效)", _
                            "426 岸电有功百分比(主发+岸电模式有效)", _
                            "427 岸电无功百分比(主发+岸电模式有效)", _
                            "428 保留428", _
                            "429 保留429", _
                            "430 岸电总有功功率1(主发+岸电模式有效)", _
                            "431 岸电总有功功率2(主发+岸电模式有效)", _
                            "432 岸电总无功功率1(主发+岸电模式有效)", _
                            "433 岸电总无功功率2(主发+岸电模式有效)", _
                            "434 岸电总视在功率1(主发+岸电模式有效)", _
                            "435 岸电总视在功率2(主发+岸电模式有效)", _
                            "436 岸电平均功率(主发+岸电模式有效)", _
                            "437 岸电额定有功功率(主发+岸电模式有效)", _
                            "438 岸电额定无功功率(主发+岸电模式有效)", _
                            "439 岸电UAB(主发+岸电模式有效)", _
                            "440 岸电UBC(主发+岸电模式有效)", _
                            "441 岸电UCA(主发+岸电模式有效)", _
                            "442 岸电UA(主发+岸电模式有效)", _
                            "443 岸电UB(主发+岸电模式有效)", _
                            "444 岸电UC(主发+岸电模式有效)", _
                            "445 岸电UA相位(主发+岸电模式有效)", _
                            "446 岸电UB相位(主发+岸电模式有效)", _
                            "447 岸电UC相位(主发+岸电模式有效)", _
                            "448 岸电频率(主发+岸电模式有效)", _
                            "449 岸电a相电流(主发+岸电模式有效)", _
                            "450 岸电b相电流(主发+岸电模式有效)", _
                            "451 岸电c相电流(主发+岸电模式有效)", _
                            "452 岸电公共报警(主发+岸电模式有效)", _
                            "453 停泊发电机组个数", _
                            "454 岸电个数", _
                            "455 远程控制状态", _
                            "456 重载1状态", _
                            "457 重载1延时", _
                            "458 重载2状态", _
                            "459 重载2延时", _
                            "460 重载3状态", _
                            "461 重载3延时", _
                            "462 重载4状态", _
                            "463 重载4延时", _
                            "464 保留", _
                            "465 保留", _
                            "466 保留", _
                            "467 保留", _
                            "468 SG总无功功率1", _
                            "469 SG总无功功率2", _
                            "470 SG总有功功率1", _
                            "471 SG总有功功率2", _
                            "472 SG总视在功率1", _
                            "473 SG总视在功率2", _
                            "474 SG总剩余有功功率1", _
                            "475 SG总剩余有功功率2", _
                            "476 SG总剩余无功功率1", _
                            "477 SG总剩余无功功率2", _
                            "478 SC总无功功率1", _
                            "479 SC总无功功率2", _
                            "480 SC总有功功率1", _
                            "481 SC总有功功率2", _
                            "482 SC总视在功率1", _
                            "483 SC总视在功率2", _
                            "484 SC总剩余有功功率1", _
                            "485 SC总剩余有功功率2", _
                            "486 SC总剩余无功功率1", _
                            "487 SC总剩余无功功率2", _
                            "488 BG总无功功率1", _
                            "489 BG总无功功率2", _
                            "490 BG总有功功率1", _
                            "491 BG总有功功率2", _
                            "492 BG总视在功率1", _
                            "493 BG总视在功率2", _
                            "494 BG总剩余有功功率1", _
                            "495 BG总剩余有功功率2", _
                            "496 BG总剩余无功功率1", _
                            "497 BG总剩余无功功率2", _
                            "498 重载5状态", _
                            "499 重载5延时", _
                            "500 重载6状态", _
                            "501 重载6延时", _
                            "502 重载7状态", _
                            "503 重载7延时", _
                            "504 重载8状态", _
                            "505 重载8延时", _
                            "506 重载9状态", _
                            "507 重载9延时", _
                            "508 重载10状态", _
                            "509 重载10延时", _
                            "510 重载11状态", _
                            "511 重载11延时", _
                            "512 重载12状态", _
                            "513 重载12延时", _
                            "514 重载13状态", _
                            "515 重载13延时", _
                            "516 重载14状态", _
                            "517 重载14延时", _
                            "518 重载15状态", _
                            "519 重载15延时", _
                            "520 重载16状态", _
                            "521 重载16延时", _
                            "522 重载17状态", _
                            "523 重载17延时", _
                            "524 重载18状态", _
                            "525 重载18延时", _
                            "526 重载19状态", _
                            "527 重载19延时", _
                            "528 重载20状态", _
                            "529 重载20延时", _
                            "530 警告报警数据12", _
                            "531 警告报警数据13", _
                            "532 警告报警数据14", _
                            "533 警告报警数据15", _
                            "534 警告报警数据16", _
                            "535 警告报警数据17", _
                            "536 保留", _
                            "537 保留", _
                            "538 保留", _
                            "539 保留", _
                            "540 保留", _
                            "541 保留", _
                            "542 保留", _
                            "543 保留", _
                            "544 保留", _
                            "545 保留", _
                            "546 保留", _
                            "547 保留", _
                            "548 保留", _
                            "549 保留", _
                            "550 保留", _
                            "551 保留", _
                            "552 保留", _
                            "553 保留", _
                            "554 保留", _
                            "555 保留", _
                            "556 保留", _
                            "557 保留", _
                            "558 保留", _
                            "559 保留", _
                            "560 保留", _
                            "561 保留", _
                            "562 保留", _
                            "563 保留", _
                            "564 保留", _
                            "565 保留", _
                            "566 保留", _
                            "567 保留", _
                            "568 保留", _
                            "569 保留", _
                            "570 保留", _
                            "571 保留", _
                            "572 保留", _
                            "573 保留", _
                            "574 保留", _
                            "575 保留", _
                            "576 保留", _
                            "577 保留", _
                            "578 保留", _
                            "579 保留", _
                            "580 保留", _
                            "581 保留", _
                            "582 保留", _
                            "583 保留", _
                            "584 保留", _
                            "585 保留", _
                            "586 保留", _
                            "587 保留", _
                            "588 保留", _
                            "589 保留", _
                            "590 保留", _
                            "591 保留", _
                            "592 保留", _
                            "593 保留", _
                            "594 保留", _
                            "595 保留", _
                            "596 保留", _
                            "597 保留", _
                            "598 保留", _
                            "599 保留"}

        ''' <summary>
        ''' English partner of Def_XY_HGM9420N_Str_RC: 600 elements, and element i is address i in
        ''' both. Element 327 is Phase B Current Single Harmonic 5, and element 498 is HC 5 Status,
        ''' which the Chinese table calls 重载5状态. Index 600 or more is out of range.
        ''' </summary>
        Public Def_XY_HGM9420N_Str_RE() As Object = {"000 Common Alarm 1", _
                    "001 Common Alarm 2", _
                    "002 Trip and Stop 1", _
                    "003 Trip and Stop 2", _
                    "004 Trip and Stop 3", _
                    "005 Trip and Stop 4", _
                    "006 Trip and Stop 5", _
                    "007 Trip and Stop 6", _
                    "008 Trip and Stop 7", _
                    "009 Trip and Stop 8", _
                    "010 Trip 1", _
                    "011 Trip 2", _
                    "012 Trip 3", _
                    "013 Trip 4", _
                    "014 Trip 5", _
                    "015 Trip 6", _
                    "016 Trip 7", _
                    "017 Warning 1", _
                    "018 Warning 2", _
                    "019 Warning 3", _
                    "020 Warning 4", _
                    "021 Warning 5", _
                    "022 Warning 6", _
                    "023 Warning 7", _
                    "024 Warning 8", _
                    "025 Block 1", _
                    "026 Block 2", _
                    "027 Block 3", _
                    "028 Block 4", _
                    "029 Block 5", _
                    "030 Block 6", _
                    "031 Block 7", _
                    "032 Active 1", _
                    "033 Active 2", _
                    "034 Active 3", _
                    "035 Active 4", _
                    "036 Status 1", _
                    "037 Status 2", _
                    "038 Status 3", _
                    "039 Status 4", _
                    "040 Status 5", _
                    "041 Status 6", _
                    "042 Status 7", _
                    "043 Status 8", _
                    "044 Status 9", _
                    "045 Reserved 1", _
                    "046 Valid 1", _
                    "047 Valid2", _
                    "048 Valid3", _
                    "049 Safe Trip Shutdown 1", _
                    "050 Safe Trip Shutdown 2", _
                    "051 Safe Trip Shutdown 3", _
                    "052 Safe Trip Shutdown 4", _
                    "053 Safe Trip Shutdown 5", _
                    "054 Safe Trip Shutdown 6", _
                    "055 Safe Trip Shutdown 7", _
                    "056 Safe Trip Shutdown 8", _
                    "057 Safe Trip Shutdown 9", _
                    "058 Safe Trip Shutdown 10", _
                    "059 Safe Trip Shutdown 11", _
                    "060 Safe Trip Shutdown 12", _
                    "061 Safe Trip Shutdown 13", _
                    "062 Safe Trip Shutdown 14", _
                    "063 Safe Trip Shutdown 15", _
                    "064 Bus UAB", _
                    "065 Bus UBC", _
                    "066 Bus UCA", _
                    "067 Bus UA", _
                    "068 Bus UB", _
                    "069 Bus UC", _
                    "070 Bus UA Phase", _
                    "071 Bus UB Phase", _
                    "072 Bus UC Phase", _
                    "073 Bus Frequency", _
                    "074 Reserved 2", _
                    "075 Reserved 3", _
                    "076 Bus Frequency Difference", _
                    "077 Bus Phase Difference", _
                    "078 Reserved 4", _
                    "079 Reserved 5", _
                    "080 Reserved 6", _
                    "081 Reserved 7", _
                    "082 Adjust Freq IN", _
                    "083 Adjust Volt IN", _
                    "084 Gen UAB", _
                    "085 Gen UBC", _
                    "086 Gen UCA", _
                    "087 Gen UA", _
                    "088 Gen UB", _
                    "089 Gen UC", _
                    "090 Gen UA Phase", _
                    "091 Gen UB Phase", _
                    "092 Gen UC Phase", _
                    "093 Gen Frequency", _
                    "094 Reserved 8", _
                    "095 Reserved 9", _
                    "096 Voltage Difference", _
                    "097 Frequency Difference", _
                    "098 Angle Difference", _
                    "099 Current Active Power", _
                    "100 Target Active Power", _
                    "101 Current Reactive Power", _
                    "102 Target Reactive Power", _
                    "103 GOV Output PCT", _
                    "104 AVR Output PCT", _
                    "105 Reserved 10", _
                    "106 IA", _
                    "107 IB", _
                    "108 IC", _
                    "109 Reserved 11", _
                    "110 IA Phase", _
                    "111 IB Phase", _
                    "112 IC Phase", _
                    "113 Reserved 12", _
                    "114 A Phase Active Power Low", _
                    "115 A Phase Active Power High", _
                    "116 B Phase Active Power Low", _
                    "117 B Phase Active Power High", _
                    "118 C Phase Active Power Low", _
                    "119 C Phase Active Power High", _
                    "120 Total Active Power Low", _
                    "121 Total Active Power High", _
                    "122 A Phase Reactive Power Low", _
                    "123 A Phase Reactive Power High", _
                    "124 B Phase Reactive Power Low", _
                    "125 B Phase Reactive Power High", _
                    "126 C Phase Reactive Power Low", _
                    "127 C Phase Reactive Power High", _
                    "128 Total Reactive  Power Low", _
                    "129 Total Reactive  Power High", _
                    "130 A Phase Apparent Power Low", _
                    "131 A Phase Apparent Power High", _
                    "132 B Phase Apparent Power Low", _
                    "133 B Phase Apparent Power High", _
                    "134 C Phase Apparent Power Low", _
                    "135 C Phase Apparent Power High", _
                    "136 Total Apparent Power Low", _
                    "137 Total Apparent Power High", _
                    "138 A Phase Power Factor", _
                    "139 B Phase Power Factor", _
                    "140 C Phase Power Factor", _
                    "141 Average Power Factor", _
                    "142 Negative Sequence Current PCT", _
                    "143 Reserved 13", _
                    "144 Negative Sequence Current", _
                    "145 Reserved 14", _
                    "146 Battrey Voltage", _
                    "147 Gen Status", _
                    "148 Gen Delay", _
                    "149 ATS Status", _
                    "150 ATS Delay", _
                    "151 Remote Start Status", _
                    "152 Remote Start Delay", _
                    "153 Reserved 15", _
                    "154 Reserved 16", _
                    "155 Reserved 17", _
                    "156 Total Running Time(Hour) Low", _
                    "157 Total Running Time(Hour) High", _
                    "158 Reserved 18", _
                    "159 Total Start Times", _
                    "160 Total Energy Kwh Low", _
                    "161 Total Energy Kwh High", _
                    "162 Total Energy Kvarh Low", _
                    "163 Total Energy Kvarh High", _
                    "164 Total Energy KVAh Low", _
                    "165 Total Energy KVAh High", _
                    "166 Total Energy NKwh Low", _
                    "167 Total Energy NKwh High", _
                    "168 Total Reactive  Power Low", _
                    "169 Total Reactive  Power High", _
                    "170 Total Active Power Low", _
                    "171 Total Active Power High", _
                    "172 Controller Model", _
                    "173 Controller Software Version", _
                    "174 Controller Hardware Version", _
                    "175 Controller Release Time(Year)", _
                    "176 Controller Release Time(Month)", _
                    "177 Controller Release Time(Day)", _
                    "178 Reserved 19", _
                    "179 Reserved 20", _
                    "180 Controller Time: Year", _
                    "181 Controller Time: Month", _
                    "182 Controller Time：Day", _
                    "183 Controller Time：Week", _
                    "184 Controller Time：Hour", _
                    "185 Controller Time：Minute", _
                    "186 Controller Time：Second", _
                    "187 MSC ID", _
                    "188 Module Priority", _
                    "189 Module Number on MSC Bus", _
                    "190 Number of Operating Units", _
                    "191 Reserved 21", _
                    "192 BUS Number", _
                    "193 Module Type", _
                    "194 GEN Available Power", _
                    "195 Reserved 22", _
                    "196 GEN Request Power", _
                    "197 Reserved 23", _
                    "198 BUS Available Power Low", _
                    "199 BUS Available Power High", _
                    "200 BUS Request Power Low", _
                    "201 BUS Request Power High", _
                    "202 BUS Power Low", _
                    "203 BUS Power  High", _
                    "204 Number of Normal Units", _
                    "205 Number of MSC Power On", _
                    "206 P Unbalance", _
                    "207 Q Unbalance", _
                    "208 HMP300 P", _
                    "209 HMP300 Q", _
                    "210 HMP300 Active Power", _
                    "211 HMP300 Reactive Power", _
                    "212 Reserved 24", _
                    "213 DG Total Reactive  Power1", _
                    "214 DG Total Reactive  Power2", _
                    "215 DG Total Active Power1", _
                    "216 DG Total Active Power2", _
                    "217 DG Total Apparent Power1", _
                    "218 DG Total Apparent Power2", _
                    "219 DG Available Active Power1", _
                    "220 DG Available Active Power2", _
                    "221 DG Available Reactive Power1", _
                    "222 DG Available Reactive Power2", _
                    "223 Reserved 25", _
                    "224 Reserved 26", _
                    "225 Reserved 27", _
                    "226 Reserved 28", _
                    "227 SG Total", _
                    "228 Out Max", _
                    "229 Phase A Voltage Waveform Distortion", _
                    "230 Phase B Voltage Waveform Distortion", _
                    "231 Phase C Voltage Waveform Distortion", _
                    "232 Phase A Current Waveform Distortion", _
                    "233 Phase B Current Waveform Distortion", _
                    "234 Phase C Current Waveform Distortion", _
                    "235 Phase A Voltage Single Harmonic 1", _
                    "236 Phase A Voltage Single Harmonic 2", _
                    "237 Phase A Voltage Single Harmonic 3", _
                    "238 Phase A Voltage Single Harmonic 4", _
                    "239 Phase A Voltage Single Harmonic 5", _
                    "240 Phase A Voltage Single Harmonic 6", _
                    "241 Phase A Voltage Single Harmonic 7", _
                    "242 Phase A Voltage Single Harmonic 8", _
                    "243 Phase A Voltage Single Harmonic 9", _
                    "244 Phase A Voltage Single Harmonic 10", _
                    "245 Phase A Voltage Single Harmonic 11", _
                    "246 Phase A Voltage Single Harmonic 12", _
                    "247 Phase A Voltage Single Harmonic 13", _
                    "248 Phase A Voltage Single Harmonic 14", _
                    "249 Phase A Voltage Single Harmonic 15", _
                    "250 Phase A Voltage Single Harmonic 16", _
                    "251 Phase A Voltage Single Harmonic 17", _
                    "252 Phase A Voltage Single Harmonic 18", _
                    "253 Phase A Voltage Single Harmonic 19", _
                    "254 Phase A Voltage Single Harmonic 20", _
                    "255 Phase A Voltage Single Harmonic 21", _
                    "256 Phase A Voltage Single Harmonic 22", _
                    "257 Phase B Voltage Single Harmonic 1", _
                    "258 Phase B Voltage Single Harmonic 2", _
                    "259 Phase B Voltage Single Harmonic 3", _
                    "260 Phase B Voltage Single Harmonic 4", _
                    "261 Phase B Voltage Single Harmonic 5", _
                    "262 Phase B Voltage Single Harmonic 6", _
                    "263 Phase B Voltage Single Harmonic 7", _
                    "264 Phase B Voltage Single Harmonic 8", _
                    "265 Phase B Voltage Single Harmonic 9", _
                    "266 Phase B Voltage Single Harmonic 10", _
                    "267 Phase B Voltage Single Harmonic 11", _
                    "268 Phase B Voltage Single Harmonic 12", _
                    "269 Phase B Voltage Single Harmonic 13", _
                    "270 Phase B Voltage Single Harmonic 14", _
                    "271 Phase B Voltage Single Harmonic 15", _
                    "272 Phase B Voltage Single Harmonic 16", _
                    "273 Phase B Voltage Single Harmonic 17", _
                    "274 Phase B Voltage Single Harmonic 18", _
                    "275 Phase B Voltage Single Harmonic 19", _
                    "276 Phase B Voltage Single Harmonic 20", _
                    "277 Phase B Voltage Single Harmonic 21", _
                    "278 Phase B Voltage Single Harmonic 22", _
                    "279 Phase C Voltage Single Harmonic 1", _
                    "280 Phase C Voltage Single Harmonic 2", _
                    "281 Phase C Voltage Single Harmonic 3", _
                    "282 Phase C Voltage Single Harmonic 4", _
                    "283 Phase C Voltage Single Harmonic 5", _
                    "284 Phase C Voltage Single Harmonic 6", _
                    "285 Phase C Voltage Single Harmonic 7", _
                    "286 Phase C Voltage Single Harmonic 8", _
                    "287 Phase C Voltage Single Harmonic 9", _
                    "288 Phase C Voltage Single Harmonic 10", _
                    "289 Phase C Voltage Single Harmonic 11", _
                    "290 Phase C Voltage Single Harmonic 12", _
                    "291 Phase C Voltage Single Harmonic 13", _
                    "292 Phase C Voltage Single Harmonic 14", _
                    "293 Phase C Voltage Single Harmonic 15", _
                    "294 Phase C Voltage Single Harmonic 16", _
                    "295 Phase C Voltage Single Harmonic 17", _
                    "296 Phase C Voltage Single Harmonic 18", _
                    "297 Phase C Voltage Single Harmonic 19", _
                    "298 Phase C Voltage Single Harmonic 20", _
                    "299 Phase C Voltage Single Harmonic 21", _
                    "300 Phase C Voltage Single Harmonic 22", _
                    "301 Phase A Current Single Harmonic 1", _
                    "302 Phase A Current Single Harmonic 2", _
                    "303 Phase A Current Single Harmonic 3", _
                    "304 Phase A Current Single Harmonic 4", _
                    "305 Phase A Current Single Harmonic 5", _
                    "306 Phase A Current Single Harmonic 6", _
                    "307 Phase A Current Single Harmonic 7", _
                    "308 Phase A Current Single Harmonic 8", _
                    "309 Phase A Current Single Harmonic 9", _
                    "310 Phase A Current Single Harmonic 10", _
                    "311 Phase A Current Single Harmonic 11", _
                    "312 Phase A Current Single Harmonic 12", _
                    "313 Phase A Current Single Harmonic 13", _
                    "314 Phase A Current Single Harmonic 14", _
                    "315 Phase A Current Single Harmonic 15", _
                    "316 Phase A Current Single Harmonic 16", _
                    "317 Phase A Current Single Harmonic 17", _
                    "318 Phase A Current Single Harmonic 18", _
                    "319 Phase A Current Single Harmonic 19", _
                    "320 Phase A Current Single Harmonic 20", _
                    "321 Phase A Current Single Harmonic 21", _
                    "322 Phase A Current Single Harmonic 22", _
                    "323 Phase B Current Single Harmonic 1", _
                    "324 Phase B Current Single Harmonic 2", _
                    "325 Phase B Current Single Harmonic 3", _
                    "326 Phase B Current Single Harmonic 4", _
                    "327 Phase B Current Single Harmonic 5", _
                    "328 Phase B Current Single Harmonic 6", _
                    "329 Phase B Current Single Harmonic 7", _
                    "330 Phase B Current Single Harmonic 8", _
                    "331 Phase B Current Single Harmonic 9", _
                    "332 Phase B Current Single Harmonic 10", _
                    "333 Phase B Current Single Harmonic 11", _
                    "334 Phase B Current Single Harmonic 12", _
                    "335 Phase B Current Single Harmonic 13", _
                    "336 Phase B Current Single Harmonic 14", _
                    "337 Phase B Current Single Harmonic 15", _
                    "338 Phase B Current Single Harmonic 16", _
                    "339 Phase B Current Single Harmonic 17", _
                    "340 Phase B Current Single Harmonic 18", _
                    "341 Phase B Current Single Harmonic 19", _
                    "342 Phase B Current Single Harmonic 20", _
                    "343 Phase B Current Single Harmonic 21", _
                    "344 Phase B Current Single Harmonic 22", _
                    "345 Phase C Current Single Harmonic 1", _
                    "346 Phase C Current Single Harmonic 2", _
                    "347 Phase C Current Single Harmonic 3", _
                    "348 Phase C Current Single Harmonic 4", _
                    "349 Phase C Current Single Harmonic 5", _
                    "350 Phase C Current Single Harmonic 6", _
                    "351 Phase C Current Single Harmonic 7", _
                    "352 Phase C Current Single Harmonic 8", _
                    "353 Phase C Current Single Harmonic 9", _
                    "354 Phase C Current Single Harmonic 10", _
                    "355 Phase C Current Single Harmonic 11", _
                    "356 Phase C Current Single Harmonic 12", _
                    "357 Phase C Current Single Harmonic 13", _
                    "358 Phase C Current Single Harmonic 14", _
                    "359 Phase C Current Single Harmonic 15", _
                    "360 Phase C Current Single Harmonic 16", _
                    "361 Phase C Current Single Harmonic 17", _
                    "362 Phase C Current Single Harmonic 18", _
                    "363 Phase C Current Single Harmonic 19", _
                    "364 Phase C Current Single Harmonic 20", _
                    "365 Phase C Current Single Harmonic 21", _
                    "366 Phase C Current Single Harmonic 22", _
                    "367 DG GB Close St.", _
                    "368 SG GB Close St.", _
                    "369 Reserved 29", _
                    "370 Standby Machine Num.", _
                    "371 Standby Machine ID1", _
                    "372 Standby Machine ID2", _
                    "373 Standby Machine ID3", _
                    "374 Standby Machine ID4", _
                    "375 Standby Machine ID5", _
                    "376 Standby Machine ID6", _
                    "377 Standby Machine ID7", _
                    "378 Standby Machine ID8", _
                    "379 Standby Machine ID9", _
                    "380 Standby Machine ID10", _
                    "381 Standby Machine ID11", _
                    "382 Standby Machine ID12", _
                    "383 Standby Machine ID13", _
                    "384 Standby Machine ID14", _
                    "385 Standby Machine ID15", _
                    "386 Standby Machine ID16", _
                    "387 Reserved 387", _
                    "388 Reserved 388", _
                    "389 Reserved 389", _
                    "390 Reserved 390", _
                    "391 Reserved 391", _
                    "392 Reserved 392", _
                    "393 Reserved 393", _
                    "394 Reserved 394", _
                    "395 Reserved 395", _
                    "396 Reserved 396", _
                    "397 Reserved 397", _
                    "398 Reserved 398", _
                    "399 Reserved 399", _
                    "400 Reserved 400", _
                    "401 Reserved 401", _
                    "402 Reserved 402", _
                    "403 Reserved 403", _
                    "404 Reserved 404", _
                    "405 Reserved 405", _
                    "406 Trip and Stop 9", _
                    "407 Trip and Stop 10", _
                    "408 Trip and Stop 11", _
                    "409 Trip 8", _
                    "410 Trip 9", _
                    "411 Trip 10", _
                    "412 Warning 9", _
                    "413 Warning 10", _
                    "414 Warning 11", _
                    "415 Block 8", _
                    "416 Block 9", _
                    "417 Block 10", _
                    "418 Safe Trip Shutdown 16", _
                    "419 Safe Trip Shutdown 17", _
                    "420 Safe Trip Shutdown 18", _
                    "421 Safe Trip 1", _
                    "422 Safe Trip 2", _
                    "423 Safe Trip 3", _
                    "424 SC Status (DG+SC Active)", _
                    "425 SC Status Delay (DG+SC Active)", _
                    "426 SC Status kW(%) (DG+SC Active)", _
                    "427 SC Status kvar(%) (DG+SC Active)", _
                    "428 Reserved 428", _
                    "429 Reserved 429", _
                    "430 SC Total Active Power 1 (DG+SC Active)", _
                    "431 SC Total Active Power 2 (DG+SC Active)", _
                    "432 SC Total Reactive Power 1 (DG+SC Active)", _
                    "433 SC Total Reactive Power 2 (DG+SC Active)", _
                    "434 SC Total Apparent Power 1 (DG+SC Active)", _
                    "435 SC Total Apparent Power 2 (DG+SC Active)", _
                    "436 SC Average Power (DG+SC Active)", _
                    "437 SC Rated Power(kW) (DG+SC Active)", _
                    "438 SC Rated Power(kvar) (DG+SC Active)", _
                    "439 SC UAB(DG+SC Active)", _
                    "440 SC UBC(DG+SC Active)", _
                    "441 SC UCA(DG+SC Active)", _
                    "442 SC UA(DG+SC Active)", _
                    "443 SC UB(DG+SC Active)", _
                    "444 SC UC(DG+SC Active)", _
                    "445 SC UA Phase(DG+SC Active)", _
                    "446 SC UB Phase(DG+SC Active)", _
                    "447 SC UC Phase(DG+SC Active)", _
                    "448 SC Frequency(DG+SC Active)", _
                    "449 SC A Current(DG+SC Active)", _
                    "450 SC b Current(DG+SC Active)", _
                    "451 SC c Current(DG+SC Active)", _
                    "452 SC Common Alarm(DG+SC Active)", _
                    "453 BG Gens Num.", _
                    "454 SC Num.", _
                    "455 Remote Status", _
                    "456 HC 1 Status", _
                    "457 HC 1 Delay", _
                    "458 HC 2 Status", _
                    "459 HC 2 Delay", _
                    "460 HC 3 Status", _
                    "461 HC 3 Delay", _
                    "462 HC 4 Status", _
                    "463 HC 4 Delay", _
                    "464 Reserved ", _
                    "465 Reserved ", _
                    "466 Reserved ", _
                    "467 Reserved", _
                    "468 SG Total Reactive Power 1", _
                    "469 SG Total Reactive Power 2", _
                    "470 SG Total Active Power 1", _
                    "471 SG Total Active Power 2", _
                    "472 SG Total Apparent Power 1", _
                    "473 SG Total Apparent Power 2", _
                    "474 SG Total Available Active Power 1", _
                    "475 SG Total Available Active Power 2", _
                    "476 SG Total Available Reactive Power 1", _
                    "477 SG Total Available Reactive Power 2", _
                    "478 SC Total Reactive Power 1", _
                    "479 SC Total Reactive Power 2", _
                    "480 SC Total Active Power 1", _
                    "481 SC Total Active Power 2", _
                    "482 SC Total Apparent Power 1", _
                    "483 SC Total Apparent Power 2", _
                    "484 SC Total Available Active Power 1", _
                    "485 SC Total Available Active Power 2", _
                    "486 SC Total Available Reactive Power 1", _
                    "487 SC Total Available Reactive Power 2", _
                    "488 BG Total Reactive Power 1", _
                    "489 BG Total Reactive Power 2", _
                    "490 BG Total Active Power 1", _
                    "491 BG Total Active Power 2", _
                    "492 BG Total Apparent Power 1", _
                    "493 BG Total Apparent Power 2", _
                    "494 BG Total Available Active Power 1", _
                    "495 BG Total Available Active Power 2", _
                    "496 BG Total Available Reactive Power 1", _
                    "497 BG Total Available Reactive Power 2", _
                    "498 HC 5 Status", _
                    "499 HC 5 Delay", _
                    "500 HC 6 Status", _
                    "501 HC 6 Delay", _
                    "502 HC 7 Status", _
                    "503 HC 7 Delay", _
                    "504 HC 8 Status", _
                    "505 HC 8 Delay", _
                    "506 HC 9 Status", _
                    "507 HC 9 Delay", _
                    "508 HC 10 Status", _
                    "509 HC 10 Delay", _
                    "510 HC 11 Status", _
                    "511 HC 11 Delay", _
                    "512 HC 12 Status", _
                    "513 HC 12 Delay", _
                    "514 HC 13 Status", _
                    "515 HC 13 Delay", _
                    "516 HC 14 Status", _
                    "517 HC 14 Delay", _
                    "518 HC 15 Status", _
                    "519 HC 15 Delay", _
                    "520 HC 16 Status", _
                    "521 HC 16 Delay", _
                    "522 HC 17 Status", _
                    "523 HC 17 Delay", _
                    "524 HC 18 Status", _
                    "525 HC 18 Delay", _
                    "526 HC 19 Status", _
                    "527 HC 19 Delay", _
                    "528 HC 20 Status", _
                    "529 HC 20 Delay", _
                    "530 Warning 12", _
                    "531 Warning 13", _
                    "532 Warning 14", _
                    "533 Warning 15", _
                    "534 Warning 16", _
                    "535 Warning 17", _
                    "536 Reserved", _
                    "537 Reserved", _
                    "538 Reserved", _
                    "539 Reserved", _
                    "540 Reserved", _
                    "541 Reserved", _
                    "542 Reserved", _
                    "543 Reserved", _
                    "544 Reserved", _
                    "545 Reserved", _
                    "546 Reserved", _
                    "547 Reserved", _
                    "548 Reserved", _
                    "549 Reserved", _
                    "550 Reserved", _
                    "551 Reserved", _
                    "552 Reserved", _
                    "553 Reserved", _
                    "554 Reserved", _
                    "555 Reserved", _
                    "556 Reserved", _
                    "557 Reserved", _
                    "558 Reserved", _
                    "559 Reserved", _
                    "560 Reserved", _
                    "561 Reserved", _
                    "562 Reserved", _
                    "563 Reserved", _
                    "564 Reserved", _
                    "565 Reserved", _
                    "566 Reserved", _
                    "567 Reserved", _
                    "568 Reserved", _
                    "569 Reserved", _
                    "570 Reserved", _
                    "571 Reserved", _
                    "572 Reserved", _
                    "573 Reserved", _
                    "574 Reserved", _
                    "575 Reserved", _
                    "576 Reserved", _
                    "577 Reserved", _
                    "578 Reserved", _
                    "579 Reserved", _
                    "580 Reserved", _
                    "581 Reserved", _
                    "582 Reserved", _
                    "583 Reserved", _
                    "584 Reserved", _
                    "585 Reserved", _
                    "586 Reserved", _
                    "587 Reserved", _
                    "588 Reserved", _
                    "589 Reserved", _
                    "590 Reserved", _
                    "591 Reserved", _
                    "592 Reserved", _
                    "593 Reserved", _
                    "594 Reserved", _
                    "595 Reserved", _
                    "596 Reserved", _
                    "597 Reserved", _
                    "598 Reserved", _
                    "599 Reserved"}


    End Module
