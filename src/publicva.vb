''' <summary>
''' Holds process-wide state: protocol byte constants and counters for the serial link, send and
''' receive buffers, and Channel_Data_Byte, the byte image that Form1's BandFreqReset, IntegerToBcd
''' and calculate_ad write into at the fixed addresses declared here. Lookup tables map stored
''' indices to display characters, DTMF symbols and alert times. Form1's buttons set F_Debugging,
''' F_Debugging_Type, F_WriteParrword and F_ReadParrword so exactly one is True before a dialog
''' opens, and F_Type_Mode gates whether a mode change rewrites the range boxes.
''' </summary>
Module publicva
    '语言
    Public Language As String = "en"
    Public Type As String = "TC-3674"
#Region "UART数据通讯"
    Public F_COM_TrueOrFlase As Boolean = False
    Public RSR232Time As Integer             '放入定时
    Public Time_Count As Integer
    Public Const C_UART_COM_START As Integer = &HA5           '通信的头顿
    Public Const C_UART_COM_TURE = &HA2            '通信允许
    Public Const C_UART_COM_ERROR = &HA1           '通信禁止
    Public Const C_UART_COM_WRITEDATA = &H55       '写记录
    Public Const C_UART_COM_READDATA = &H52        '读记录
    Public Const C_UART_COM_CLOSE = &H53           '关闭
    Public Const C_UART_COM_Restart As Byte = 1         '命令bit1 - 复位
    Public Const C_UART_COM_NotChanged As Byte = 0          '命令 - 不改变
    Public Const C_UART_COM_TX As Byte = 2         '命令 - 每页 2 字节
    Public Const C_UART_COM_RX As Byte = 3         '接收
    Public Const C_UART_RWDATALength As Byte = 16          '读写的长度 只有16字节
    Public Const C_UART_TIMEOUT As Integer = 300         'UART每次通讯的最大时间 秒
    Public F_RSR232_End As Boolean = False
    Public F_RSR232_EndOver As Boolean = False
    Public F_None As Boolean = False
    Public RSR232Stact As Integer = 0          '无状态通讯
    Public Rsr232Received_JS As Integer = 1          '计算接收的时间超过时间退出
    ''' <summary>
    ''' VB array bounds are inclusive, so this buffer and Rsr232SendBuffe each hold 101 bytes,
    ''' indices 0 to 100.
    ''' </summary>
    Public Rsr232ReceivedBuffe(100) As Byte         '接收最大为 100


    Public Rsr232ReceivedBuffe_Index As Integer = 0
    Public Rsr232SendBuffe(100) As Byte          '接收最大为 100
    Public DataTAB_Index As Integer = 0          '程序中数据读取到的，或是写出的
    '数据表范围
    Public rsr232Add_index As Integer = 0         '接收后比较再增加
    Public Const C_DataTABSum As Integer = 10768         '数据总和
    Public RSR232Page As Byte = 0          '页
    Public RSR232Add As Byte = 0          '地址
    Public RSR232ByteJS As Byte = C_UART_RWDATALength          '当前的大小  读写数据最大为 16字节

    Public Channel_Tabl As String = "Channel_Data"
    ''' <summary>
    ''' Declared with upper bound C_DataTABSum, so valid indices run from 0 to 10768.
    ''' </summary>
    Public Channel_Data_Byte(C_DataTABSum) As Byte         '临时存放数据地址10768单元
    Public Const C_ParrwordAddress As Integer = 172         '密码存放地址 3个字节
#End Region

    '中英文转换
    Public ChannelNo As Integer = 0
    '当前的数据存放地址
    Public Const C_CHAddress As Integer = 3392       '信道个数   "000全部 001 - 080 第 1 - 80 信道，002 - 009 系统预留"
    Public Const C_FRAddress As Integer = 3376       '选择接收信道   "001 - 080 第 1 - 80 信道，002 - 009 系统预留"
    Public Const C_OFFSETAddress As Integer = 3256         '收发频差表
    Public Const C_CHNameAddress As Integer = 6592         '信道别名  
    Public Const C_CHSaveTabAddress As Integer = 3296           '信道区域保存
    Public Const C_CHScanAddTabAddress As Integer = 3328            '扫描加入写区域
    '写 T 卡默认值 对于
    Public Const C_I2C_ADD_CHDATA_BandNo1 As Integer = 8192
    Public Const C_I2C_ADD_CHDATA_BandNo2 As Integer = 9472
    Public JianDouValue As Integer = 0

    '计算调试专用地址
    Public Debug_I2CAddress_TAB() As Integer = {128, 176, 608 _
                    , 624, 640, 656, 672, 688, 704, 720, 736, 752, 768, 784 _
                    , 800, 816, 832, 848, 864, 880, 896, 912, 928, 944, 960 _
                    , 976, 992, 1008, 1056, 1072, 1120, 1136, 1152, 1168, 1184 _
                    , 1200, 1280, 1296, 1312, 1328, 1344, 1360, 1376, 1392, 1408 _
                    , 1424, 1440, 1456, 1472, 1488, 3232, 3248, 3264}
    Public Parrword_I2CAddress_TAB() As Integer = {160, 160}


    Public F_KeyPress As Boolean

    ''' <summary>
    ''' Position is the code: digits at 0 to 9, A to Z at 10 to 35, then eight symbols ending with a
    ''' space at 43.
    ''' </summary>
    Public ASCII_TAB() As String = {"0", "1", "2", "3", "4", _
     "5", "6", "7", "8", "9", _
     "A", "B", "C", "D", "E", _
      "F", "G", "H", "I", "J", _
       "K", "L", "M", "N", "O", _
        "P", "Q", "R", "S", "T", _
         "U", "V", "W", "X", "Y", _
          "Z", "-", "+", "*", "/", _
           "?", ".", "#", " "}


    Public DTMF_Disp_TBL() As String = {"0", "1", "2", "3", "4", _
                                        "5", "6", "7", "8", "9", _
                                        "A", "B", "C", "D", "*", _
                                        "#"}

    Public Parrword_Byte_Tab(2) As Byte             '首地址
    '报警时间
    Public TX_Alert_Time() As Byte = {3, 5, 10, 20, 30, 60, 120, 240, 255}
    ''' <summary>
    ''' RX_Alert_Time starts with an extra 0, so each shared value sits one index later than in
    ''' TX_Alert_Time: 5 is at index 1 there and 2 here.
    ''' </summary>
    Public RX_Alert_Time() As Byte = {0, 3, 5, 10, 20, 30, 60, 120, 240, 255}
    '端口			(选择下拉式表单)



    Public COM_Count As UInt32 = 0
    Public COM_SelectIndex As UInt32 = 0


    ''' <summary>
    ''' Each Form1 operation button sets exactly one of these four flags to True and clears the rest
    ''' before its dialog opens.
    ''' </summary>
    Public F_Debugging As Boolean = False           '按下的是调式
    Public F_Debugging_Type As Boolean = False          '按下的是写频

    Public F_WriteParrword As Boolean = False           '只写密码
    Public F_ReadParrword As Boolean = False           '只读密码
    Public F_ReadSerialNo As Boolean = False


    Public RSR232Com As Byte

    '频段对应调试专用地址同步，不同机型有所不同

    '设置“类型”1

    Public F_Type_Mode As Boolean = True        '为处理   显示范围
    Public Type_Mode As Integer        '为处理   显示范围

    Public EditCellComboBox As ComboBox
    Public Temp_TAB(256) As Integer
    Public CHNameColumnIndex As UInt32
End Module
