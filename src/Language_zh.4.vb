Partial Public Class Language_zh
    '语言包中文
    Public Overridable Property 设计库装配路径 As String
    ''' <summary>
    ''' Every property in this class is Overridable with no initializer, so each one reads Nothing
    ''' until it is assigned or a derived class overrides it. Code that joins these paths must allow
    ''' for Nothing, because Path.Combine throws on a Nothing argument.
    ''' </summary>
    Public Overridable Property 设计库A4P路径 As String
    Public Overridable Property 设计库w文件模板路径 As String
    Public Overridable Property 设计库BOM路径 As String
    Public Overridable Property 设计库自定义属性文件路径 As String
    Public Overridable Property 设计库h绘图标准路径 As String
    Public Overridable Property 设计库h宏路径 As String
    Public Overridable Property 设计库c材质库路径 As String
    Public Overridable Property 设计库t图纸格式路径 As String
    Public Overridable Property 设计库h焊件切割清单路径 As String
    Public Overridable Property 设计库x修订表路径 As String
    Public Overridable Property 设计库k草图块路径 As String
    Public Overridable Property 设计库y颜色样块路径 As String
    Public Overridable Property 设计库w自定义外观路径 As String
    Public Overridable Property 设计库r设计日志路径 As String
    Public Overridable Property 设计库s设计库路径 As String
    Public Overridable Property 设计库c常用尺寸路径 As String
    Public Overridable Property 设计库h焊件轮廓路径 As String
    Public Overridable Property 设计库z自定义属性文件路径 As String
    Public Overridable Property 设计库c冲孔表路径 As String
    Public Overridable Property 设计库DWG映射路径 As String
    Public Overridable Property 设计库DWG库路径 As String
    Public Overridable Property 设计库S设置复制路径 As String
    Public Overridable Property 设计库w外挂路径 As String
    Public Overridable Property 设计库b钣金折弯系数表路径 As String
    Public Overridable Property Resources路径 As String
    Public Overridable Property Resources自定义属性文件夹路径 As String
    Public Overridable Property 项目路径报价单 As String
    Public Overridable Property 项目路径开发资料 As String
    Public Overridable Property 项目路径照片 As String
    Public Overridable Property 项目路径设计参考 As String
    Public Overridable Property 项目路径其他文件 As String
    Public Overridable Property 项目路径报告 As String
    Public Overridable Property 项目路径专利 As String
    Public Overridable Property DWG映射模板文件路径 As String
    Public Overridable Property 零件DOT模板文件路径 As String
    Public Overridable Property 装配体DOT模板文件路径 As String
    Public Overridable Property 修订表模板文件路径 As String
    Public Overridable Property MEzbw_工程图属性模板模板文件路径 As String
    Public Overridable Property MEzbw_焊件属性模板模板文件路径 As String
    Public Overridable Property MEzbw_零件属性模板模板文件路径 As String
    Public Overridable Property MEzbw_装配体属性模板模板文件路径 As String
    Public Overridable Property 绘图标准模板文件路径 As String
    Public Overridable Property Part标准模板文件路径 As String
    Public Overridable Property 全方程BOM表模板文件路径 As String
    Public Overridable Property 去质量参数全方程BOM表模板文件路径 As String
    Public Overridable Property 折弯系数表模板文件路径 As String
    Public Overridable Property 冲孔表模板文件路径 As String
    Public Overridable Property 混合实体全参数切割清单模板文件路径 As String

    ''' <summary>
    ''' The message texts follow the same rule. An unset message is Nothing, not an empty string, so
    ''' a message box or concatenation gets no text from it.
    ''' </summary>
    Public Overridable Property 打包提示行1 As String
    Public Overridable Property 打包提示行2 As String
    Public Overridable Property 没有活动文档 As String
    Public Overridable Property 提示保存 As String
    Public Overridable Property 已打包到 As String
    Public Overridable Property SW系统设置完成 As String
    Public Overridable Property 的配置 As String
    Public Overridable Property 缺失代号无法入库 As String
    ''' <summary>
    ''' The date pattern in this name and the next two is only part of the identifier. The property
    ''' holds whatever string is assigned, and nothing here checks it against that pattern.
    ''' </summary>
    Public Overridable Property 文件名yyyyMMddHHmmss As String
    Public Overridable Property 数据库yyyyMMddHHmmss As String
    Public Overridable Property 短日期yyyyMMdd As String
    Public Overridable Property 邮件地址填写错误将无法接收登录密码 As String
    Public Overridable Property 如无误请确定 As String
    Public Overridable Property 邮件单号下单途径出错将造机器码错误应细致检查 As String
    Public Overridable Property 如新增模块注册 As String

    Public Overridable Property 提示激活 As String
    Public Overridable Property 提示使用Datacontrol激活 As String
    Public Overridable Property 当前版本 As String
    Public Overridable Property 断网提示 As String
    Public Overridable Property 全新安装准备 As String
    Public Overridable Property 请选择支付途径和输入订单号及下单邮件 As String
    Public Overridable Property 接下来请于windows控制面板卸载本软 As String
    Public Overridable Property 请先选择原项目路径 As String
    Public Overridable Property 新旧路径必选 As String
    Public Overridable Property 对SW的文件引用机制不够了解 As String
    Public Overridable Property 已退出 As String
    Public Overridable Property 登录成功 As String
    Public Overridable Property 登录失败 As String
    Public Overridable Property 注销设备失败 As String
    Public Overridable Property 无生产文件导出请检查生产文件是否存放于Prod As String
    Public Overridable Property 数据后台不支持缩略图导出 As String
    ''' <summary>
    ''' These four properties are independent strings. The numeric suffix does not index anything,
    ''' so each variant must be set on its own.
    ''' </summary>
    Public Overridable Property 实际导出文件数量为 As String
    Public Overridable Property 实际导出文件数量为2 As String
    Public Overridable Property 实际导出文件数量为3 As String
    Public Overridable Property 实际导出文件数量为4 As String
    Public Overridable Property 邮件发送成功 As String
    Public Overridable Property 邮件发送失败 As String
    Public Overridable Property 请先登录网络账号 As String
    Public Overridable Property 请输入问题或意见 As String
    Public Overridable Property 单机激活已完成请勿重复激活 As String
    Public Overridable Property 退出 As String
    Public Overridable Property 刹车 As String
    Public Overridable Property 批处理已强制中断 As String
    Public Overridable Property 左键刹车右键菜单 As String
    Public Overridable Property 自动备份运行中 As String
    ''' <summary>
    ''' The column-caption properties are plain strings with no link to a column. Renaming one of
    ''' these properties does not rename any table column.
    ''' </summary>
    Public Overridable Property 外挂表字段_名称 As String
    Public Overridable Property 外挂表字段_对象 As String
    Public Overridable Property 外挂表字段_工具分类 As String
    Public Overridable Property 外挂表字段_模块名 As String
    Public Overridable Property 外挂表字段_说明 As String
    Public Overridable Property 外挂表字段_工具路径 As String
    Public Overridable Property 外挂表字段_类型 As String
    Public Overridable Property Prod表字段_清单名称 As String
    Public Overridable Property 表字段_代号 As String
    Public Overridable Property 表字段_名称 As String
    Public Overridable Property Prod表字段_版本 As String
    Public Overridable Property Prod表字段_数量 As String
    Public Overridable Property Prod表字段_设计者 As String
    Public Overridable Property Prod表字段_文件区分 As String
    Public Overridable Property 表字段_部件分类 As String
    Public Overridable Property Prod表字段_来源 As String
    Public Overridable Property Prod表字段_扩展名 As String
    Public Overridable Property Prod表字段_标记 As String
    Public Overridable Property 表字段_配置 As String
    Public Overridable Property Prod表字段_文件名 As String
    Public Overridable Property Prod表字段_路径 As String
    Public Overridable Property Prod表字段_工艺 As String
    Public Overridable Property Prod表字段_喷涂 As String
    Public Overridable Property Prod表字段_型号 As String
    Public Overridable Property Prod表字段_素材 As String
    Public Overridable Property Prod表字段_质量 As String
    Public Overridable Property Prod表字段_表面积 As String

End Class
