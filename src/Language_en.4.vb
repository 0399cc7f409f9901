Partial Public Class Language_en
    Inherits Language_zh

    ''' <summary>
    ''' Every override in this class is a plain pass-through to its backing field. There is no
    ''' trimming, null check, validation or change notification, so Nothing or "" comes back exactly
    ''' as it was set. None of them calls MyBase, so Language_zh's own implementation is bypassed
    ''' for this type, even when the caller holds a Language_zh reference. Each name must match the
    ''' base member exactly, or the Overrides link breaks. Dropping an override falls back to the
    ''' base member, or fails to compile if that member is MustOverride.
    ''' </summary>
    Public Overrides Property 设计库BOM路径 As String
        Get
            Return _设计库BOM路径
        End Get
        Set(value As String)
            _设计库BOM路径 = value
        End Set
    End Property
    ''' <summary>
    ''' This field is separate from the one behind 设计库z自定义属性文件路径. Setting either property leaves the
    ''' other unchanged.
    ''' </summary>
    Public Overrides Property 设计库自定义属性文件路径 As String
        Get
            Return _设计库自定义属性文件路径
        End Get
        Set(value As String)
            _设计库自定义属性文件路径 = value
        End Set
    End Property
    Public Overrides Property 设计库h绘图标准路径 As String
        Get
            Return _设计库h绘图标准路径
        End Get
        Set(value As String)
            _设计库h绘图标准路径 = value
        End Set
    End Property
    Public Overrides Property 设计库h宏路径 As String
        Get
            Return _设计库h宏路径
        End Get
        Set(value As String)
            _设计库h宏路径 = value
        End Set
    End Property
    Public Overrides Property 设计库c材质库路径 As String
        Get
            Return _设计库c材质库路径
        End Get
        Set(value As String)
            _设计库c材质库路径 = value
        End Set
    End Property
    Public Overrides Property 设计库t图纸格式路径 As String
        Get
            Return _设计库t图纸格式路径
        End Get
        Set(value As String)
            _设计库t图纸格式路径 = value
        End Set
    End Property
    Public Overrides Property 设计库h焊件切割清单路径 As String
        Get
            Return _设计库h焊件切割清单路径
        End Get
        Set(value As String)
            _设计库h焊件切割清单路径 = value
        End Set
    End Property
    Public Overrides Property 设计库x修订表路径 As String
        Get
            Return _设计库x修订表路径
        End Get
        Set(value As String)
            _设计库x修订表路径 = value
        End Set
    End Property
    Public Overrides Property 设计库k草图块路径 As String
        Get
            Return _设计库k草图块路径
        End Get
        Set(value As String)
            _设计库k草图块路径 = value
        End Set
    End Property
    Public Overrides Property 设计库y颜色样块路径 As String
        Get
            Return _设计库y颜色样块路径
        End Get
        Set(value As String)
            _设计库y颜色样块路径 = value
        End Set
    End Property
    Public Overrides Property 设计库w自定义外观路径 As String
        Get
            Return _设计库w自定义外观路径
        End Get
        Set(value As String)
            _设计库w自定义外观路径 = value
        End Set
    End Property
    Public Overrides Property 设计库r设计日志路径 As String
        Get
            Return _设计库r设计日志路径
        End Get
        Set(value As String)
            _设计库r设计日志路径 = value
        End Set
    End Property
    Public Overrides Property 设计库s设计库路径 As String
        Get
            Return _设计库s设计库路径
        End Get
        Set(value As String)
            _设计库s设计库路径 = value
        End Set
    End Property
    Public Overrides Property 设计库c常用尺寸路径 As String
        Get
            Return _设计库c常用尺寸路径
        End Get
        Set(value As String)
            _设计库c常用尺寸路径 = value
        End Set
    End Property
    Public Overrides Property 设计库h焊件轮廓路径 As String
        Get
            Return _设计库h焊件轮廓路径
        End Get
        Set(value As String)
            _设计库h焊件轮廓路径 = value
        End Set
    End Property
    ''' <summary>
    ''' This is stored separately from 设计库自定义属性文件路径, so both must be set if they are meant to agree.
    ''' </summary>
    Public Overrides Property 设计库z自定义属性文件路径 As String
        Get
            Return _设计库z自定义属性文件路径
        End Get
        Set(value As String)
            _设计库z自定义属性文件路径 = value
        End Set
    End Property
    ''' <summary>
    ''' Separate from 冲孔表模板文件路径.
    ''' </summary>
    Public Overrides Property 设计库c冲孔表路径 As String
        Get
            Return _设计库c冲孔表路径
        End Get
        Set(value As String)
            _设计库c冲孔表路径 = value
        End Set
    End Property
    ''' <summary>
    ''' Separate from DWG映射模板文件路径. Setting one does not update the other.
    ''' </summary>
    Public Overrides Property 设计库DWG映射路径 As String
        Get
            Return _设计库DWG映射路径
        End Get
        Set(value As String)
            _设计库DWG映射路径 = value
        End Set
    End Property
    Public Overrides Property 设计库DWG库路径 As String
        Get
            Return _设计库DWG库路径
        End Get
        Set(value As String)
            _设计库DWG库路径 = value
        End Set
    End Property
    Public Overrides Property 设计库S设置复制路径 As String
        Get
            Return _设计库S设置复制路径
        End Get
        Set(value As String)
            _设计库S设置复制路径 = value
        End Set
    End Property
    Public Overrides Property 设计库w外挂路径 As String
        Get
            Return _设计库w外挂路径
        End Get
        Set(value As String)
            _设计库w外挂路径 = value
        End Set
    End Property
    ''' <summary>
    ''' Separate from 折弯系数表模板文件路径. Setting one does not change the other.
    ''' </summary>
    Public Overrides Property 设计库b钣金折弯系数表路径 As String
        Get
            Return _设计库b钣金折弯系数表路径
        End Get
        Set(value As String)
            _设计库b钣金折弯系数表路径 = value
        End Set
    End Property
    ''' <summary>
    ''' The path is returned as assigned. Whether it exists or ends with a separator is left to the
    ''' caller.
    ''' </summary>
    Public Overrides Property Resources路径 As String
        Get
            Return _Resources路径
        End Get
        Set(value As String)
            _Resources路径 = value
        End Set
    End Property
    ''' <summary>
    ''' Separate from Resources路径. Nothing here derives this folder from that one, so changing
    ''' Resources路径 does not move it.
    ''' </summary>
    Public Overrides Property Resources自定义属性文件夹路径 As String
        Get
            Return _Resources自定义属性文件夹路径
        End Get
        Set(value As String)
            _Resources自定义属性文件夹路径 = value
        End Set
    End Property
    Public Overrides Property 项目路径报价单 As String
        Get
            Return _项目路径报价单
        End Get
        Set(value As String)
            _项目路径报价单 = value
        End Set
    End Property
    Public Overrides Property 项目路径开发资料 As String
        Get
            Return _项目路径开发资料
        End Get
        Set(value As String)
            _项目路径开发资料 = value
        End Set
    End Property
    Public Overrides Property 项目路径照片 As String
        Get
            Return _项目路径照片
        End Get
        Set(value As String)
            _项目路径照片 = value
        End Set
    End Property
    Public Overrides Property 项目路径设计参考 As String
        Get
            Return _项目路径设计参考
        End Get
        Set(value As String)
            _项目路径设计参考 = value
        End Set
    End Property
    Public Overrides Property 项目路径其他文件 As String
        Get
            Return _项目路径其他文件
        End Get
        Set(value As String)
            _项目路径其他文件 = value
        End Set
    End Property
    Public Overrides Property 项目路径报告 As String
        Get
            Return _项目路径报告
        End Get
        Set(value As String)
            _项目路径报告 = value
        End Set
    End Property
    Public Overrides Property 项目路径专利 As String
        Get
            Return _项目路径专利
        End Get
        Set(value As String)
            _项目路径专利 = value
        End Set
    End Property
    ''' <summary>
    ''' Separate from 设计库DWG映射路径. Neither value is built from the other.
    ''' </summary>
    Public Overrides Property DWG映射模板文件路径 As String
        Get
            Return _DWG映射模板文件路径
        End Get
        Set(value As String)
            _DWG映射模板文件路径 = value
        End Set
    End Property
    Public Overrides Property 零件DOT模板文件路径 As String
        Get
            Return _零件DOT模板文件路径
        End Get
        Set(value As String)
            _零件DOT模板文件路径 = value
        End Set
    End Property
    Public Overrides Property 装配体DOT模板文件路径 As String
        Get
            Return _装配体DOT模板文件路径
        End Get
        Set(value As String)
            _装配体DOT模板文件路径 = value
        End Set
    End Property
    Public Overrides Property 修订表模板文件路径 As String
        Get
            Return _修订表模板文件路径
        End Get
        Set(value As String)
            _修订表模板文件路径 = value
        End Set
    End Property
    ''' <summary>
    ''' The four LorviRo_ template paths each have their own field. Changing one leaves the other
    ''' three as they were.
    ''' </summary>
    Public Overrides Property LorviRo_工程图属性模板模板文件路径 As String
        Get
            Return _LorviRo_工程图属性模板模板文件路径
        End Get
        Set(value As String)
            _LorviRo_工程图属性模板模板文件路径 = value
        End Set
    End Property
    Public Overrides Property LorviRo_焊件属性模板模板文件路径 As String
        Get
            Return _LorviRo_焊件属性模板模板文件路径
        End Get
        Set(value As String)
            _LorviRo_焊件属性模板模板文件路径 = value
        End Set
    End Property
    Public Overrides Property LorviRo_零件属性模板模板文件路径 As String
        Get
            Return _LorviRo_零件属性模板模板文件路径
        End Get
        Set(value As String)
            _LorviRo_零件属性模板模板文件路径 = value
        End Set
    End Property
    Public Overrides Property LorviRo_装配体属性模板模板文件路径 As String
        Get
            Return _LorviRo_装配体属性模板模板文件路径
        End Get
        Set(value As String)
            _LorviRo_装配体属性模板模板文件路径 = value
        End Set
    End Property
    Public Overrides Property 绘图标准模板文件路径 As String
        Get
            Return _绘图标准模板文件路径
        End Get
        Set(value As String)
            _绘图标准模板文件路径 = value
        End Set
    End Property
    Public Overrides Property Part标准模板文件路径 As String
        Get
            Return _Part标准模板文件路径
        End Get
        Set(value As String)
            _Part标准模板文件路径 = value
        End Set
    End Property
    ''' <summary>
    ''' Separate from 去质量参数全方程BOM表模板文件路径. Each template path must be set on its own.
    ''' </summary>
    Public Overrides Property 全方程BOM表模板文件路径 As String
        Get
            Return _全方程BOM表模板文件路径
        End Get
        Set(value As String)
            _全方程BOM表模板文件路径 = value
        End Set
    End Property
    ''' <summary>
    ''' Independent of 全方程BOM表模板文件路径. Nothing here copies or derives one from the other.
    ''' </summary>
    Public Overrides Property 去质量参数全方程BOM表模板文件路径 As String
        Get
            Return _去质量参数全方程BOM表模板文件路径
        End Get
        Set(value As String)
            _去质量参数全方程BOM表模板文件路径 = value
        End Set
    End Property
    ''' <summary>
    ''' Independent of 设计库b钣金折弯系数表路径.
    ''' </summary>
    Public Overrides Property 折弯系数表模板文件路径 As String
        Get
            Return _折弯系数表模板文件路径
        End Get
        Set(value As String)
            _折弯系数表模板文件路径 = value
        End Set
    End Property
    Public Overrides Property 冲孔表模板文件路径 As String
        Get
            Return _冲孔表模板文件路径
        End Get
        Set(value As String)
            _冲孔表模板文件路径 = value
        End Set
    End Property
    Public Overrides Property 混合实体全参数切割清单模板文件路径 As String
        Get
            Return _混合实体全参数切割清单模板文件路径
        End Get
        Set(value As String)
            _混合实体全参数切割清单模板文件路径 = value
        End Set
    End Property
    ''' <summary>
    ''' 打包提示行1 and 打包提示行2 are two independent strings. Nothing here joins them, so the order and
    ''' separator between them are up to the caller.
    ''' </summary>
    Public Overrides Property 打包提示行1 As String
        Get
            Return _打包提示行1
        End Get
        Set(value As String)
            _打包提示行1 = value
        End Set
    End Property
    Public Overrides Property 打包提示行2 As String
        Get
            Return _打包提示行2
        End Get
        Set(value As String)
            _打包提示行2 = value
        End Set
    End Property
    Public Overrides Property 没有活动文档 As String
        Get
            Return _没有活动文档
        End Get
        Set(value As String)
            _没有活动文档 = value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes the field directly without any locking. Concurrent assignment from several
    ''' threads is not coordinated here.
    ''' </summary>
    Public Overrides Property 提示保存 As String
        Get
            Return _提示保存
        End Get
        Set(value As String)
            _提示保存 = value
        End Set
    End Property
    Public Overrides Property 已打包到 As String
        Get
            Return _已打包到
        End Get
        Set(value As String)
            _已打包到 = value
        End Set
    End Property
    Public Overrides Property SW系统设置完成 As String
        Get
            Return _SW系统设置完成
        End Get
        Set(value As String)
            _SW系统设置完成 = value
        End Set
    End Property
    ''' <summary>
    ''' The text is returned without any surrounding spaces added. Any spacing needed when it is
    ''' joined with other text must be in the stored value or added by the caller.
    ''' </summary>
    Public Overrides Property 的配置 As String
        Get
            Return _的配置
        End Get
        Set(value As String)
            _的配置 = value
        End Set
    End Property
    Public Overrides Property 缺失代号无法入库 As String
        Get
            Return _缺失代号无法入库
        End Get
        Set(value As String)
            _缺失代号无法入库 = value
        End Set
    End Property
    ''' <summary>
    ''' The pattern is returned as stored. Nothing here checks that it is a valid date format
    ''' string, so an invalid value only shows up where it is used.
    ''' </summary>
    Public Overrides Property 文件名yyyyMMddHHmmss As String
        Get
            Return _文件名yyyyMMddHHmmss
        End Get
        Set(value As String)
            _文件名yyyyMMddHHmmss = value
        End Set
    End Property
    ''' <summary>
    ''' Kept apart from 文件名yyyyMMddHHmmss. The two can differ, and setting one does not change the
    ''' other.
    ''' </summary>
    Public Overrides Property 数据库yyyyMMddHHmmss As String
        Get
            Return _数据库yyyyMMddHHmmss
        End Get
        Set(value As String)
            _数据库yyyyMMddHHmmss = value
        End Set
    End Property
    ''' <summary>
    ''' Same as the two properties above: stored and returned as is, with no format check.
    ''' </summary>
    Public Overrides Property 短日期yyyyMMdd As String
        Get
            Return _短日期yyyyMMdd
        End Get
        Set(value As String)
            _短日期yyyyMMdd = value
        End Set
    End Property
    Public Overrides Property 邮件地址填写错误将无法接收登录密码 As String
        Get
            Return _邮件地址填写错误将无法接收登录密码
        End Get
        Set(value As String)
            _邮件地址填写错误将无法接收登录密码 = value
        End Set
    End Property
    Public Overrides Property 如无误请确定 As String
        Get
            Return _如无误请确定
        End Get
        Set(value As String)
            _如无误请确定 = value
        End Set
    End Property
    Public Overrides Property 邮件单号下单途径出错将造机器码错误应细致检查 As String
        Get
            Return _邮件单号下单途径出错将造机器码错误应细致检查
        End Get
        Set(value As String)
            _邮件单号下单途径出错将造机器码错误应细致检查 = value
        End Set
    End Property
    Public Overrides Property 如新增模块注册 As String
        Get
            Return _如新增模块注册
        End Get
        Set(value As String)
            _如新增模块注册 = value
        End Set
    End Property
    Public Overrides Property 提示激活 As String
        Get
            Return _提示激活
        End Get
        Set(value As String)
            _提示激活 = value
        End Set
    End Property
    Public Overrides Property 提示使用Datacontrol激活 As String
        Get
            Return _提示使用Datacontrol激活
        End Get
        Set(value As String)
            _提示使用Datacontrol激活 = value
        End Set
    End Property
    ''' <summary>
    ''' A plain settable string, not computed here. It only changes when something assigns it.
    ''' </summary>
    Public Overrides Property 当前版本 As String
        Get
            Return _当前版本
        End Get
        Set(value As String)
            _当前版本 = value
        End Set
    End Property
    Public Overrides Property 断网提示 As String
        Get
            Return _断网提示
        End Get
        Set(value As String)
            _断网提示 = value
        End Set
    End Property
    Public Overrides Property 全新安装准备 As String
        Get
            Return _全新安装准备
        End Get
        Set(value As String)
            _全新安装准备 = value
        End Set
    End Property
    Public Overrides Property 请选择支付途径和输入订单号及下单邮件 As String
        Get
            Return _请选择支付途径和输入订单号及下单邮件
        End Get
        Set(value As String)
            _请选择支付途径和输入订单号及下单邮件 = value
        End Set
    End Property
    Public Overrides Property 接下来请于windows控制面板卸载本软 As String
        Get
            Return _接下来请于windows控制面板卸载本软
        End Get
        Set(value As String)
            _接下来请于windows控制面板卸载本软 = value
        End Set
    End Property
    Public Overrides Property 请先选择原项目路径 As String
        Get
            Return _请先选择原项目路径
        End Get
        Set(value As String)
            _请先选择原项目路径 = value
        End Set
    End Property
    Public Overrides Property 新旧路径必选 As String
        Get
            Return _新旧路径必选
        End Get
        Set(value As String)
            _新旧路径必选 = value
        End Set
    End Property
    Public Overrides Property 对SW的文件引用机制不够了解 As String
        Get
            Return _对SW的文件引用机制不够了解
        End Get
        Set(value As String)
            _对SW的文件引用机制不够了解 = value
        End Set
    End Property
    Public Overrides Property 已退出 As String
        Get
            Return _已退出
        End Get
        Set(value As String)
            _已退出 = value
        End Set
    End Property
    ''' <summary>
    ''' 登录成功 and 登录失败 have separate fields. Nothing keeps them different from each other.
    ''' </summary>
    Public Overrides Property 登录成功 As String
        Get
            Return _登录成功
        End Get
        Set(value As String)
            _登录成功 = value
        End Set
    End Property
    Public Overrides Property 登录失败 As String
        Get
            Return _登录失败
        End Get
        Set(value As String)
            _登录失败 = value
        End Set
    End Property
    Public Overrides Property 注销设备失败 As String
        Get
            Return _注销设备失败
        End Get
        Set(value As String)
            _注销设备失败 = value
        End Set
    End Property
    Public Overrides Property 无生产文件导出请检查生产文件是否存放于Prod As String
        Get
            Return _无生产文件导出请检查生产文件是否存放于Prod
        End Get
        Set(value As String)
            _无生产文件导出请检查生产文件是否存放于Prod = value
        End Set
    End Property
    Public Overrides Property 如修改安装路径 As String
        Get
            Return _如修改安装路径
        End Get
        Set(value As String)
            _如修改安装路径 = value
        End Set
    End Property
    Public Overrides Property 数据后台不支持缩略图导出 As String
        Get
            Return _数据后台不支持缩略图导出
        End Get
        Set(value As String)
            _数据后台不支持缩略图导出 = value
        End Set
    End Property
    ''' <summary>
    ''' 实际导出文件数量为 and its 2, 3 and 4 variants are four separate strings. None of them contains or
    ''' builds on another, and no count is inserted here.
    ''' </summary>
    Public Overrides Property 实际导出文件数量为 As String
        Get
            Return _实际导出文件数量为
        End Get
        Set(value As String)
            _实际导出文件数量为 = value
        End Set
    End Property
    Public Overrides Property 实际导出文件数量为2 As String
        Get
            Return _实际导出文件数量为2
        End Get
        Set(value As String)
            _实际导出文件数量为2 = value
        End Set
    End Property
    Public Overrides Property 实际导出文件数量为3 As String
        Get
            Return _实际导出文件数量为3
        End Get
        Set(value As String)
            _实际导出文件数量为3 = value
        End Set
    End Property
    Public Overrides Property 实际导出文件数量为4 As String
        Get
            Return _实际导出文件数量为4
        End Get
        Set(value As String)
            _实际导出文件数量为4 = value
        End Set
    End Property
    ''' <summary>
    ''' 邮件发送成功 and 邮件发送失败 are independent. Setting one never clears the other.
    ''' </summary>
    Public Overrides Property 邮件发送成功 As String
        Get
            Return _邮件发送成功
        End Get
        Set(value As String)
            _邮件发送成功 = value
        End Set
    End Property
    Public Overrides Property 邮件发送失败 As String
        Get
            Return _邮件发送失败
        End Get
        Set(value As String)
            _邮件发送失败 = value
        End Set
    End Property
    Public Overrides Property 请先登录网络账号 As String
        Get
            Return _请先登录网络账号
        End Get
        Set(value As String)
            _请先登录网络账号 = value
        End Set
    End Property
    Public Overrides Property 请输入问题或意见 As String
        Get
            Return _请输入问题或意见
        End Get
        Set(value As String)
            _请输入问题或意见 = value
        End Set
    End Property
    Public Overrides Property 单机激活已完成请勿重复激活 As String
        Get
            Return _单机激活已完成请勿重复激活
        End Get
        Set(value As String)
            _单机激活已完成请勿重复激活 = value
        End Set
    End Property
    ''' <summary>
    ''' Separate from 已退出 and 批处理已强制中断. Each text is set and read on its own.
    ''' </summary>
    Public Overrides Property 退出 As String
        Get
            Return _退出
        End Get
        Set(value As String)
            _退出 = value
        End Set
    End Property
    ''' <summary>
    ''' Separate from 左键刹车右键菜单. Changing one does not update the other.
    ''' </summary>
    Public Overrides Property 刹车 As String
        Get
            Return _刹车
        End Get
        Set(value As String)
            _刹车 = value
        End Set
    End Property
    Public Overrides Property 批处理已强制中断 As String
        Get
            Return _批处理已强制中断
        End Get
        Set(value As String)
            _批处理已强制中断 = value
        End Set
    End Property
    Public Overrides Property 左键刹车右键菜单 As String
        Get
            Return _左键刹车右键菜单
        End Get
        Set(value As String)
            _左键刹车右键菜单 = value
        End Set
    End Property
    Public Overrides Property 自动备份运行中 As String
        Get
            Return _自动备份运行中
        End Get
        Set(value As String)
            _自动备份运行中 = value
        End Set
    End Property
    ''' <summary>
    ''' The 外挂表字段_ captions have their own fields. Setting 表字段_名称 does not change 外挂表字段_名称.
    ''' </summary>
    Public Overrides Property 外挂表字段_名称 As String
        Get
            Return _外挂表字段_名称
        End Get
        Set(value As String)
            _外挂表字段_名称 = value
        End Set
    End Property
    Public Overrides Property 外挂表字段_对象 As String
        Get
            Return _外挂表字段_对象
        End Get
        Set(value As String)
            _外挂表字段_对象 = value
        End Set
    End Property
    Public Overrides Property 外挂表字段_工具分类 As String
        Get
            Return _外挂表字段_工具分类
        End Get
        Set(value As String)
            _外挂表字段_工具分类 = value
        End Set
    End Property
    Public Overrides Property 外挂表字段_模块名 As String
        Get
            Return _外挂表字段_模块名
        End Get
        Set(value As String)
            _外挂表字段_模块名 = value
        End Set
    End Property
    Public Overrides Property 外挂表字段_说明 As String
        Get
            Return _外挂表字段_说明
        End Get
        Set(value As String)
            _外挂表字段_说明 = value
        End Set
    End Property
    Public Overrides Property 外挂表字段_工具路径 As String
        Get
            Return _外挂表字段_工具路径
        End Get
        Set(value As String)
            _外挂表字段_工具路径 = value
        End Set
    End Property
    Public Overrides Property 外挂表字段_类型 As String
        Get
            Return _外挂表字段_类型
        End Get
        Set(value As String)
            _外挂表字段_类型 = value
        End Set
    End Property
    ''' <summary>
    ''' Each Prod表字段_ caption is stored independently. Nothing here prevents two captions from
    ''' having the same text, and nothing enforces a column order.
    ''' </summary>
    Public Overrides Property Prod表字段_清单名称 As String
        Get
            Return _Prod表字段_清单名称
        End Get
        Set(value As String)
            _Prod表字段_清单名称 = value
        End Set
    End Property
    ''' <summary>
    ''' 表字段_代号, 表字段_名称, 表字段_部件分类 and 表字段_配置 carry no Prod prefix. They are still separate fields
    ''' from the Prod表字段_ and 外挂表字段_ ones.
    ''' </summary>
    Public Overrides Property 表字段_代号 As String
        Get
            Return _表字段_代号
        End Get
        Set(value As String)
            _表字段_代号 = value
        End Set
    End Property
    Public Overrides Property 表字段_名称 As String
        Get
            Return _表字段_名称
        End Get
        Set(value As String)
            _表字段_名称 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_版本 As String
        Get
            Return _Prod表字段_版本
        End Get
        Set(value As String)
            _Prod表字段_版本 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_数量 As String
        Get
            Return _Prod表字段_数量
        End Get
        Set(value As String)
            _Prod表字段_数量 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_设计者 As String
        Get
            Return _Prod表字段_设计者
        End Get
        Set(value As String)
            _Prod表字段_设计者 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_文件区分 As String
        Get
            Return _Prod表字段_文件区分
        End Get
        Set(value As String)
            _Prod表字段_文件区分 = value
        End Set
    End Property
    Public Overrides Property 表字段_部件分类 As String
        Get
            Return _表字段_部件分类
        End Get
        Set(value As String)
            _表字段_部件分类 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_来源 As String
        Get
            Return _Prod表字段_来源
        End Get
        Set(value As String)
            _Prod表字段_来源 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_扩展名 As String
        Get
            Return _Prod表字段_扩展名
        End Get
        Set(value As String)
            _Prod表字段_扩展名 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_标记 As String
        Get
            Return _Prod表字段_标记
        End Get
        Set(value As String)
            _Prod表字段_标记 = value
        End Set
    End Property
    Public Overrides Property 表字段_配置 As String
        Get
            Return _表字段_配置
        End Get
        Set(value As String)
            _表字段_配置 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_文件名 As String
        Get
            Return _Prod表字段_文件名
        End Get
        Set(value As String)
            _Prod表字段_文件名 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_路径 As String
        Get
            Return _Prod表字段_路径
        End Get
        Set(value As String)
            _Prod表字段_路径 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_工艺 As String
        Get
            Return _Prod表字段_工艺
        End Get
        Set(value As String)
            _Prod表字段_工艺 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_喷涂 As String
        Get
            Return _Prod表字段_喷涂
        End Get
        Set(value As String)
            _Prod表字段_喷涂 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_型号 As String
        Get
            Return _Prod表字段_型号
        End Get
        Set(value As String)
            _Prod表字段_型号 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_素材 As String
        Get
            Return _Prod表字段_素材
        End Get
        Set(value As String)
            _Prod表字段_素材 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_质量 As String
        Get
            Return _Prod表字段_质量
        End Get
        Set(value As String)
            _Prod表字段_质量 = value
        End Set
    End Property
    Public Overrides Property Prod表字段_表面积 As String
        Get
            Return _Prod表字段_表面积
        End Get
        Set(value As String)
            _Prod表字段_表面积 = value
        End Set
    End Property
    Public Overrides Property 置顶展开面 As String
        Get
            Return _置顶展开面
        End Get
        Set(value As String)
            _置顶展开面 = value
        End Set
    End Property
    ''' <summary>
    ''' 已钉住 and 已悬浮 are two independent strings. Nothing here ties either one to a pinned or
    ''' floating state.
    ''' </summary>
    Public Overrides Property 已钉住 As String
        Get
            Return _已钉住
        End Get
        Set(value As String)
            _已钉住 = value
        End Set
    End Property
    Public Overrides Property 已悬浮 As String
        Get
            Return _已悬浮
        End Get
        Set(value As String)
            _已悬浮 = value
        End Set
    End Property
    ''' <summary>
    ''' The Part表字段_ captions are stored apart from the Prod表字段_ ones, even where the wording would
    ''' match.
    ''' </summary>
    Public Overrides Property Part表字段_更新时间 As String
        Get
            Return _Part表字段_更新时间
        End Get
        Set(value As String)
            _Part表字段_更新时间 = value
        End Set
    End Property
    ''' <summary>
    ''' Stored and returned as assigned, like every other caption in this class.
    ''' </summary>
    Public Overrides Property Part表字段_备用1 As String
        Get
            Return _Part表字段_备用1
        End Get
        Set(value As String)
            _Part表字段_备用1 = value
        End Set
    End Property
End Class
