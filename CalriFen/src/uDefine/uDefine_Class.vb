Namespace uDefine

#Region "Base Class"

    ''' <summary>
    ''' Pack 1 removes padding, so field order and types fix the byte layout; reordering or retyping
    ''' any field changes the record exchanged with the scale.
    ''' </summary>
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential, Pack:=1)> _
    Public Structure PLU
        Dim Name As String '名称
        Dim LFCode As Integer '条码
        Dim Code As String 'PLU码
        Dim BarCode As Integer '条码 不可超过17位，否则下次重启时，秤死机！
        Dim UnitPrice As Integer '单价
        Dim WeightUnit As Integer '重量单位 克，公斤，磅，盎司，PCS
        Dim Deptment As Integer '部门
        Dim Tare As Double '皮重
        Dim ShlefTime As Integer '保质期
        Dim PackageType As Integer '包装类型
        Dim PackageWeight As Double '包装重量
        Dim Tolerance As Integer '公差
        Dim Message1 As Integer '信息1
        Dim Reserved As Byte '保留
        Dim Reserved1 As Short '保留
        Dim Message2 As Byte '信息2 
        Dim Reserved2 As Byte '保留
        Dim MultiLabel As Byte '多标签
        Dim Rebate As Byte '折扣
        Dim Account As Integer '计数 散装商品
    End Structure

    ''' <summary>
    ''' Same packed sequential layout for sales records, so keep the field order.
    ''' </summary>
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential, Pack:=1)> _
    Public Structure ScaleAccount
        Dim UserID As Integer '用户序号
        ''' <summary>
        ''' Marshaled as a fixed 37-character inline buffer; longer names are cut to fit.
        ''' </summary>
        <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=37)> Dim Name As String '名称
        Dim LFCode As Integer '条码
        Dim UnitPrice As Double '单价
        Dim WeightUnit As Integer '重量单位
        Dim TotalPrice As Double '总价
        Dim Weight As Double '重量
        Dim SaleTime As Date '销售时间
        Dim Rebate As Integer '折扣
        Dim OnlineTime As Date
        Dim Quantity As Integer
    End Structure


#End Region

End Namespace
