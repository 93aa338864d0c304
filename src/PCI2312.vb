''' <summary>
''' Binds Visual Basic names to routines exported by the native "PCI2312" library and defines the
''' file-mode constants that go with them. Most routines take an hDevice Integer, the same type
''' PCI2312_CreateDevice returns, and PCI2312_ReleaseDevice takes that handle back. Relay outputs
''' and digital inputs move as one Byte passed by reference. Interrupts take an event Integer, the
''' type PCI2312_CreateSystemEvent returns, through PCI2312_InitDeviceInt and are torn down with
''' PCI2312_ReleaseDeviceInt. File routines take the hFileObject Integer, the type
''' PCI2312_CreateFileObject returns, and PCI2312_ReleaseFile takes that handle back.
''' </summary>
Module PCI2312

#Region "定义函数和常数"

    '定义文件打开模式
    Public Const PCI2312_modeRead = 0
    ''' <summary>
    ''' The read, write and read-write values are the small integers 0, 1 and 2. Each fits the
    ''' Integer Mode parameter of PCI2312_CreateFileObject, the only declared routine here that
    ''' takes a mode.
    ''' </summary>
    Public Const PCI2312_modeWrite = 1
    ''' <summary>
    ''' Read-write is 2, not 1 Or 0, so it is its own code rather than a sum of the read and write
    ''' values.
    ''' </summary>
    Public Const PCI2312_modeReadWrite = 2
    ''' <summary>
    ''' &amp;H1000 is 4096, a single bit well above 0, 1 and 2, so combining it with Or leaves the
    ''' low value readable. For example, &amp;H1000 Or PCI2312_modeWrite gives &amp;H1001, and
    ''' masking with 3 recovers 1.
    ''' </summary>
    Public Const PCI2312_modeCreate = &H1000

    'PCI2312 API(C版)库函数声明
    'CreateDevice:建立或打开设备
    Public Declare Function PCI2312_CreateDevice Lib "PCI2312" (ByVal DeviceID As Integer) As Integer
    'GetDeviceCount:获取系统中的设备总数
    Public Declare Function PCI2312_GetDeviceCount Lib "PCI2312" (ByVal hDevice As Integer) As Integer
    'GetCurrentDeviceID:获取设备ID, 可用作板卡识别
    Public Declare Function PCI2312_GetDeviceCurrentID Lib "PCI2312" (ByVal hDevice As Integer) As Integer
    'ListDeviceDlg:列出所有设备对话框
    Public Declare Function PCI2312_ListDeviceDlg Lib "PCI2312" (ByVal hDevice As Integer) As Boolean
    'ReleaseDevice:释放设备
    Public Declare Function PCI2312_ReleaseDevice Lib "PCI2312" (ByVal hDevice As Integer) As Boolean
    '控制继电器状态
    Public Declare Function PCI2312_SetDeviceDO Lib "PCI2312" (ByVal hDevice As Integer, ByRef bDOSts As Byte) As Boolean
    '读取DI状态
    Public Declare Function PCI2312_GetDeviceDI Lib "PCI2312" (ByVal hDevice As Integer, ByRef bDISts As Byte) As Boolean
    '初始化事件中断
    Public Declare Function PCI2312_InitDeviceInt Lib "PCI2312" (ByVal hDevice As Integer, ByVal hEventInt As Integer) As Boolean
    '获取事件计数
    Public Declare Function PCI2312_GetDeviceIntCount Lib "PCI2312" (ByVal hDevice As Integer) As Integer
    '销毁事件中断
    Public Declare Function PCI2312_ReleaseDeviceInt Lib "PCI2312" (ByVal hDevice As Integer) As Boolean
    '获取设备地址
    Public Declare Function PCI2312_GetDeviceAddr Lib "PCI2312" (ByVal hDevice As Integer, ByRef LinearAddr As Integer, ByRef PhysAddr As Integer, ByVal RegisterID As Integer) As Boolean
    '输出一个字节
    Public Declare Function PCI2312_WritePortByte Lib "PCI2312" (ByVal hDevice As Integer, ByVal nPort As Integer, ByVal Value As Byte) As Boolean
    '输出一个字
    Public Declare Function PCI2312_WritePortWord Lib "PCI2312" (ByVal hDevice As Integer, ByVal nPort As Integer, ByVal Value As Integer) As Boolean
    '输出一个长字
    Public Declare Function PCI2312_WritePortULong Lib "PCI2312" (ByVal hDevice As Integer, ByVal nPort As Integer, ByVal Value As Integer) As Boolean
    '从端口读取一个字节
    Public Declare Function PCI2312_ReadPortByte Lib "PCI2312" (ByVal hDevice As Integer, ByVal nPort As Integer) As Byte
    '从端口读取一个字
    Public Declare Function PCI2312_ReadPortWord Lib "PCI2312" (ByVal hDevice As Integer, ByVal nPort As Integer) As Integer
    '从端口读取一个长字
    Public Declare Function PCI2312_ReadPorttULong Lib "PCI2312" (ByVal hDevice As Integer, ByVal nPort As Integer) As Integer
    '创建文件
    Public Declare Function PCI2312_CreateFileObject Lib "PCI2312" (ByVal hDevice As Integer, ByVal szNewFileName As String, ByVal Mode As Integer) As Integer
    '写文件
    Public Declare Function PCI2312_WriteFile Lib "PCI2312" (ByVal hFileObject As Integer, ByRef pDataBuffer As Integer, ByVal nWriteSizeBytes As Integer) As Boolean
    '读文件
    Public Declare Function PCI2312_ReadFile Lib "PCI2312" (ByVal hFileObject As Integer, ByRef pDataBuffer As Integer, ByVal OffsetBytes As Integer, ByVal nReadSizeBytes As Integer) As Boolean
    '获取文件长度
    Public Declare Function PCI2312_GetFileLength Lib "PCI2312" (ByVal hFileObject As Integer) As Integer
    '设置文件偏移
    Public Declare Function PCI2312_SetFileOffset Lib "PCI2312" (ByVal hFileObject As Integer, ByVal nOffsetBytes As Integer) As Boolean
    '销毁文件
    Public Declare Function PCI2312_ReleaseFile Lib "PCI2312" (ByVal hFileObject As Integer) As Boolean
    '获取未占用的磁盘空间
    Public Declare Function PCI2312_GetDiskFreeBytes Lib "PCI2312" (ByRef szDiskName As String) As Integer
    '创建系统事件
    Public Declare Function PCI2312_CreateSystemEvent Lib "PCI2312" () As Integer
    '销毁事件
    Public Declare Function PCI2312_ReleaseSystemEvent Lib "PCI2312" (ByVal hEvent As Integer) As Boolean
    '创建VB线程
    Public Declare Function PCI2312_CreateVBThread Lib "PCI2312" (ByRef hThread As Integer, ByVal StartThread As Integer) As Boolean
    '终止VB线程
    Public Declare Function PCI2312_TerminateVBThread Lib "PCI2312" (ByVal hThreadHandle As Integer) As Boolean

    '延时函数
    Public Declare Function PCI2312_DelayTime Lib "PCI2312" (ByVal hDevice As Integer, ByVal nTime As Integer) As Boolean

#End Region


End Module
