' Holds the shared state for active calibration of analog output channels as public module-level
' variables, with no methods of its own. It keeps send and query flags, step and retry counters,
' channel indexes, the two IP/port pairs, the function codes 201 to 213, and small string pairs.
' Any code in the project reads and writes these directly, so their values persist between calls.
Option Strict Off
Option Explicit On


''' <summary>
''' Module members are implicitly shared, so a single copy of each variable exists for the whole
''' program.
''' </summary>
Module AutoAQ
    '主动校准参数
    Public g_bFromAQ As Boolean     '是否从主动校准发送，用于设置功能码，
    Public g_bCOM As Boolean        '是否从COM1发送

    Public g_AutoCheck As Boolean   '进入正常发送校准速度
    Public g_ManualCheck As Boolean '手动查询校准速度
    Public g_SetWhichType As Short  '检查哪一路(1~8)的值
    Public g_CheckType As Short     '检查哪个值(2~5)
    Public g_RecordTimes As Short   '记录次数
    Public g_ReadAIWTimes As Short  '读AIW次数
    Public g_RecordManualTimes As Short     '记录次数
    Public g_ReadManualAIWTimes As Short    '读AIW次数
    Public g_SetType As Boolean             '设置值
    Public g_StopReadAI As Boolean          '停止读AI
    Public g_AutoAdjust As Boolean          '自动校准标志
    Public g_AdjustType As Short            '自动校准第几路,0~7
    Public g_AdjustSteps As Short           '校准步骤
    Public g_ManualAdjust As Boolean        '手动校准标志
    Public g_ManalAdjustStep As Short       '手动校准步骤
    Public g_ManualType As Short            '第几路


    ''' <summary>
    ''' This is declared without bounds, so it is Nothing until some code sizes it with ReDim, and
    ''' indexing it before then fails.
    ''' </summary>
    Public g_AQTypeData() As Byte           '设置范围所需数组
    '***********************************************************
    'MPort用于和主站通信，VPort用于和验定台设置通信
    Public MIP As String   '主站IP地址
    Public VIP As String   '验定台设置程序IP地址
    ''' <summary>
    ''' These port constants are Short, so any replacement port must stay at or below 32767 to fit.
    ''' </summary>
    Public Const MPort As Short = 11001
    '验定台设置软件软件监听端口为11002
    Public Const VPort As Short = 11002
    Public Const APPID_AI As Short = 110
    Public g_AQ_AppID As Short      '根据功能码查找出的APP ID
    Public g_AQ_ObjID As Short      '根据功能码查找出的OBJ ID
    Public g_AQ_SubID As Short      '根据功能码查找出的SUB ID

    Public g_DevCommT As CommStruct '主动校准的发送，用于重发
    Public g_DevCommCount As Short  '发送次数记录

    ''' <summary>
    ''' The function codes run consecutively from 201 to 213 with one value each, so a new code
    ''' needs a value outside this run to stay distinct.
    ''' </summary>
    Public Const AQ_OUT_R As Short = 201        '读80段为0输出前置值,100-199是80段为1~99的输出前置值
    Public Const AQ_OUT_W As Short = 202        '设定80段为0输出前置值
    Public Const AQ_TYPE_R As Short = 203       '读81段类型
    Public Const AQ_TYPE_W As Short = 204       '设定81段类型
    Public Const AQ_MVZF_R As Short = 205       '读82段0点-99点的系数参数
    Public Const AQ_MV_ZOUT_W As Short = 206    '设定82段输出前置值的系数
    Public Const AQ_MV_FOUT_W As Short = 207    '设定82段输入前置值的系数
    Public Const AQ_MV_Z_W As Short = 208       '设定秒变128-128之间的正常输出值的对应关系
    Public Const AQ_MV_F_W As Short = 209       '设定秒变秒变128--128之间的反向输出的对应关系
    Public Const AQ_AI_R As Short = 210         '对应的AI点号变化值
    Public Const AQ_DQ_W As Short = 211         '设置模出通道的对应数字量点号
    Public Const DQ_To_AQ As Short = 212        '设置完对应的数字量点号以后，ALE标来设置对应模出通道80段的为正常输出
    Public Const WRITE_OUT_FZ As Short = 213    '写输出前置值


    '*************************************************************************
    '主动校准用的数据结构
    '*************************************************************************

    Public g_AQ_M_0_str(1) As String
    Public g_AQ_M_10_str(1) As String
    Public g_AQ_M_20_str(1) As String
    Public g_AQ_V_0_str(1) As String
    Public g_AQ_V_10_str(1) As String
    Public g_AQ_V_20_str(1) As String
    Public g_AQ_T_0_str(1) As String
    Public g_AQ_F_0_str(1) As String

    Public g_RecordTstr(1) As String
    Public g_RecordFstr(1) As String
    Public g_bImport As Boolean         'import data flag of 1~10 order number
End Module
