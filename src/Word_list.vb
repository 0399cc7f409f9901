' Stores several hundred named String values as Shared properties of the partial class Word_list,
' so any code in the program can read them without an instance. The names suggest messages,
' captions, table field labels, folder and template paths, and web links. The Shared Sub New at
' the end copies values into these properties from members of LanguageHelper.基本语言, one property
' per line, so data flows from 基本语言 into Word_list and then out to every reader. After that, any
' code can replace a value through its setter. Option Explicit On governs only undeclared local
' variables, and this file declares none.
Option Explicit On

Partial Public Class Word_list


    ''' <summary>
    ''' Every member here is a Shared auto-implemented String property. Each holds one value for the
    ''' whole application domain, and the last assignment wins for every reader. Each is Nothing
    ''' until some code assigns it, and nothing in this class supplies a default or trims or checks
    ''' a value.
    ''' </summary>
    ''' <summary>
    ''' Every text is a Shared auto-property, so there is one value per application domain and it
    ''' reads as Nothing until a language is loaded. Code that shows a text before loading gets
    ''' Nothing, not an empty string. The setters have no locking, so loading a language while other
    ''' threads are reading can leave texts from two languages mixed.
    ''' </summary>
    Public Shared Property 请明日再试 As String
    ''' <summary>
    ''' Reading or writing any Shared member first runs the Shared Sub New. Outside code therefore
    ''' never sees a property before the constructor has filled it. A read returns whatever
    ''' LanguageHelper.基本语言 supplied, which is Nothing only if that source member was Nothing. For
    ''' the same reason, a value assigned by other code can never be overwritten afterward by the
    ''' constructor.
    ''' </summary>
    Public Shared Property 请重启 As String
    Public Shared Property 请重启软件 As String
    ''' <summary>
    ''' Each property needs its own assignment line in the Shared Sub New, and that line must name a
    ''' member that exists on LanguageHelper.基本语言, or the build fails. A property declared here with
    ''' no such line compiles but stays Nothing, because an auto-implemented String property without
    ''' an initializer starts as Nothing.
    ''' </summary>
    Public Shared Property 月付订单无法注册当前计算机 As String

    ''' <summary>
    ''' 登录成功 and 登录失败, like 注册成功 and 注册失败 below, are separate properties with no shared state. A
    ''' caller reporting an outcome must choose which one to read. Replacing one text leaves its
    ''' partner unchanged.
    ''' </summary>
    Public Shared Property 已退出 As String
    Public Shared Property 登录成功 As String
    Public Shared Property 登录失败 As String
    Public Shared Property 注销设备失败 As String
    Public Shared Property 发现新版本 As String
    Public Shared Property 许可验证失败 As String
    ''' <summary>
    ''' The password-related texts here are only stored strings. No password is checked, compared or
    ''' kept in this class, so any rule these texts describe must be enforced by the code that shows
    ''' them.
    ''' </summary>
    Public Shared Property 原始密码不能为空 As String
    Public Shared Property 新密码不能为空 As String
    Public Shared Property 两次密码输入不一致 As String
    Public Shared Property 注册成功 As String
    Public Shared Property 注册失败 As String
    Public Shared Property 请重新登陆 As String

    ''' <summary>
    ''' 请勿重复 and 请勿重复使用, which is declared much further down as an explicitly written property, are
    ''' different members with different storage. Each has its own constructor line, so changing one
    ''' text leaves the other as it was.
    ''' </summary>
    Public Shared Property 请勿重复 As String
    Public Shared Property 项目卡标题 As String
    ''' <summary>
    ''' 项目卡标题 and 项目卡标题企业版 are two independent values. This class does not choose between them, so
    ''' the choice of title is left to whoever reads them.
    ''' </summary>
    Public Shared Property 项目卡标题企业版 As String
    ''' <summary>
    ''' From here to 圆孔统计说明, most entries come in pairs: a name and a companion ending in 说明. The
    ''' pairing exists only in the identifiers. Each half has its own constructor line, so if the
    ''' line for one half is missing, that half stays Nothing while the other still holds a value.
    ''' </summary>
    Public Shared Property 快捷取号 As String
    Public Shared Property 快捷取号说明 As String
    Public Shared Property 随机着色 As String
    Public Shared Property 随机着色说明 As String
    Public Shared Property 部件加速 As String
    Public Shared Property 部件加速说明 As String
    Public Shared Property 工程图输出 As String
    Public Shared Property 工程图输出说明 As String
    Public Shared Property 创建三视图 As String
    Public Shared Property 创建三视图说明 As String
    Public Shared Property 钣金输出 As String
    Public Shared Property 钣金输出说明 As String
    Public Shared Property 数模输出 As String
    Public Shared Property 数模输出说明 As String

    ''' <summary>
    ''' 部件系统, Prod中心 and 备份系统 are each followed by their 说明 companion, and the constructor assigns
    ''' them in the same adjacent order. That makes the pairs easy to check side by side, but the
    ''' order means nothing to the compiler.
    ''' </summary>
    Public Shared Property 部件系统 As String
    Public Shared Property 部件系统说明 As String
    ''' <summary>
    ''' Visual Basic ignores letter case in identifiers, so a new property named prod中心 or PROD中心
    ''' would clash with this one instead of adding a second value. The same holds for every
    ''' mixed-script name in this class.
    ''' </summary>
    Public Shared Property Prod中心 As String
    Public Shared Property Prod中心说明 As String
    Public Shared Property 备份系统 As String
    Public Shared Property 备份系统说明 As String

    ''' <summary>
    ''' 替换图框 through 取号系统说明 are fourteen properties: seven names, each with a 说明 companion. None has
    ''' an initializer inside Word_list, so their content depends entirely on what the constructor
    ''' copies from LanguageHelper.基本语言.
    ''' </summary>
    Public Shared Property 替换图框 As String
    Public Shared Property 替换图框说明 As String
    Public Shared Property 绘图标准 As String
    Public Shared Property 绘图标准说明 As String
    Public Shared Property 属性管理器 As String
    Public Shared Property 属性管理器说明 As String
    Public Shared Property 属性格式化 As String
    Public Shared Property 属性格式化说明 As String
    Public Shared Property 代号序列化 As String
    Public Shared Property 代号序列化说明 As String
    Public Shared Property 自动更名 As String
    Public Shared Property 自动更名说明 As String
    Public Shared Property 取号系统 As String
    Public Shared Property 取号系统说明 As String

    ''' <summary>
    ''' 外挂系统 is separate from the 外挂表字段_ captions and from 外挂市场URL and 外挂系统在线文档URL further down. The
    ''' shared stem links none of their values, and changing one does not update the others.
    ''' </summary>
    Public Shared Property 外挂系统 As String
    Public Shared Property 外挂系统说明 As String
    Public Shared Property 打开路径 As String
    Public Shared Property 打开路径说明 As String
    Public Shared Property 路径批处理 As String
    Public Shared Property 路径批处理说明 As String

    ''' <summary>
    ''' 环境自检 and 环境自检在线文档URL are filled by separate constructor lines. A different name for the
    ''' feature does not reach its online document link, and the reverse is also true.
    ''' </summary>
    Public Shared Property 环境自检 As String
    Public Shared Property 环境自检说明 As String
    Public Shared Property 引用修复 As String
    Public Shared Property 引用修复说明 As String

    Public Shared Property 智能AI As String
    Public Shared Property 智能AI说明 As String
    ''' <summary>
    ''' 数模商城 and 数模商城说明 hold texts, while 数模商城URL is a different property with its own constructor
    ''' line. Keeping a label and its link consistent depends only on the source values in
    ''' LanguageHelper.基本语言.
    ''' </summary>
    Public Shared Property 数模商城 As String
    Public Shared Property 数模商城说明 As String
    Public Shared Property 指导与激活 As String
    Public Shared Property 指导与激活说明 As String

    Public Shared Property 产品预设 As String
    Public Shared Property 产品预设说明 As String
    Public Shared Property 文件集标记 As String
    Public Shared Property 文件集标记说明 As String
    Public Shared Property 前端生成 As String
    Public Shared Property 前端生成说明 As String

    ''' <summary>
    ''' 检入, 检入说明, 检出 and 检出说明 are four independent values. The constructor assigns them in
    ''' declaration order, with the 检入 pair first, but no step relies on that order.
    ''' </summary>
    Public Shared Property 检入 As String
    Public Shared Property 检入说明 As String

    Public Shared Property 检出 As String
    Public Shared Property 检出说明 As String
    Public Shared Property 类库 As String
    Public Shared Property 类库说明 As String

    Public Shared Property 记事本 As String
    Public Shared Property 记事本说明 As String

    ''' <summary>
    ''' Unlike their neighbours, SWTDO初始化 and SWTDO企业版 have no 说明 companion. They are simply two
    ''' more independent values with their own constructor lines.
    ''' </summary>
    Public Shared Property SWTDO初始化 As String
    Public Shared Property SWTDO企业版 As String

    ''' <summary>
    ''' SWTDO数据库网络 and 数据库网络 are distinct properties with distinct constructor lines. Only 数据库网络 has
    ''' a 说明 companion.
    ''' </summary>
    Public Shared Property SWTDO数据库网络 As String
    Public Shared Property 数据库网络 As String
    Public Shared Property 数据库网络说明 As String
    Public Shared Property 模块注册 As String
    Public Shared Property 模块注册说明 As String
    Public Shared Property 系统初始化 As String
    Public Shared Property 系统初始化说明 As String
    Public Shared Property 数据后台 As String
    Public Shared Property 数据后台说明 As String


    ''' <summary>
    ''' 圆孔统计 and 实体清单 are declared together here, but the constructor assigns 实体清单 and its 说明
    ''' between 类库说明 and 记事本, and 圆孔统计 after 数据后台说明. Declaration order and assignment order can
    ''' differ without effect, because each line writes exactly one property.
    ''' </summary>
    Public Shared Property 圆孔统计 As String
    Public Shared Property 圆孔统计说明 As String
    Public Shared Property 实体清单 As String
    Public Shared Property 实体清单说明 As String

    ''' <summary>
    ''' 注册 is a one-word value separate from 注册成功, 注册失败 and 模块注册. The longer texts are stored whole
    ''' and are not built from this shorter one.
    ''' </summary>
    Public Shared Property 注册 As String

    ''' <summary>
    ''' 提示, 完成 and 零件 are short values stored next to full sentences. Nothing in the class marks
    ''' which values are captions and which are message bodies, so the identifier is the only clue.
    ''' </summary>
    Public Shared Property 提示 As String
    Public Shared Property 本命令仅适用于装配和零件 As String
    Public Shared Property 本命令仅适用于装配 As String
    Public Shared Property 完成 As String
    ''' <summary>
    ''' 零件 is separate from 仅支持零件, 零件图 and 零件数量. Those hold their own strings and are not composed
    ''' from this one.
    ''' </summary>
    Public Shared Property 零件 As String

    Public Shared Property 已写入剪贴板 As String
    Public Shared Property 属性格式化对工程图说明 As String
    ''' <summary>
    ''' Values named as questions, such as 如属性已存在值是否保留原值 and 要关闭其他文档吗, are plain text. This class
    ''' attaches no button set or answer to them, so the code that shows one decides what each reply
    ''' means.
    ''' </summary>
    Public Shared Property 如属性已存在值是否保留原值 As String
    Public Shared Property 格式优先原则 As String
    Public Shared Property 注意 As String
    ''' <summary>
    ''' The numbered line properties are independent values (行1/行2 here, 行0 to 行6 below, and the
    ''' same for the 提示行 and 说明行 sets further down). The digits exist only in the names. Nothing
    ''' here joins the lines or requires every line of a set to be assigned.
    ''' </summary>
    ''' <summary>
    ''' Multi-line messages are split into numbered properties, one per line, and the suffix gives
    ''' the line order. 文件占用提示行 starts at 1 while 更名失败提示行 and 属性修改失败提示行 start at 0, so a numbering
    ''' gap must not be read as a missing line.
    ''' </summary>
    Public Shared Property 文件占用提示行1 As String
    ''' <summary>
    ''' The numbered lines are separate properties, not an array. Code that needs all of 更名失败提示行0
    ''' through 更名失败提示行6 has to read seven members one by one. Adding a 更名失败提示行7 means a new
    ''' declaration, a new constructor line and a new member on LanguageHelper.基本语言.
    ''' </summary>
    Public Shared Property 文件占用提示行2 As String
    Public Shared Property 更名失败提示行0 As String
    Public Shared Property 更名失败提示行1 As String
    Public Shared Property 更名失败提示行2 As String
    Public Shared Property 更名失败提示行3 As String
    Public Shared Property 更名失败提示行4 As String
    Public Shared Property 更名失败提示行5 As String
    Public Shared Property 更名失败提示行6 As String
    Public Shared Property 属性修改失败提示行0 As String
    Public Shared Property 属性修改失败提示行1 As String
    ''' <summary>
    ''' 本命令仅适用于工程图环境 and 仅支持工程图, declared far below, are unrelated values. 本命令仅适用于装配和零件 and 仅支持装配与零件
    ''' are likewise unrelated, so rewording one leaves its look-alike unchanged.
    ''' </summary>
    Public Shared Property 本命令仅适用于工程图环境 As String
    Public Shared Property 无工程图 As String

    ''' <summary>
    ''' 请校验模板完整性 is separate from 模板文件有缺失, 请检查以下文件是否丢失 and 模板文件完整 further down. None of them lists
    ''' or checks any template file. They only hold wording.
    ''' </summary>
    Public Shared Property 请校验模板完整性 As String
    Public Shared Property 当前Windwos账户并非管理员组 As String
    Public Shared Property 当前项目的SW文件夹路径不存在 As String
    Public Shared Property 要关闭其他文档吗 As String
    Public Shared Property 必须关闭所有文档才可执行 As String
    ''' <summary>
    ''' ISsheet判断 and 用钣金厚度属性判断是否钣金的判断词 are filled from LanguageHelper.基本语言 in the same way as the
    ''' message texts. If other code compares model data against them, a different source value also
    ''' changes what that comparison matches.
    ''' </summary>
    Public Shared Property ISsheet判断 As String
    Public Shared Property 用钣金厚度属性判断是否钣金的判断词 As String

    Public Shared Property 网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 As String

    Public Shared Property 当前项目文件夹内存在只读文件 As String

    ''' <summary>
    ''' 服务器接口无效 is a text value and is separate from 服务器列表URL. Changing the list link does not
    ''' change this message, and the class keeps no server state.
    ''' </summary>
    Public Shared Property 服务器接口无效 As String
    ''' <summary>
    ''' 零件多实体着色提示 and 随机着色 are separate properties. Each gets its own constructor line, so the
    ''' message and the feature name can be reworded independently.
    ''' </summary>
    Public Shared Property 零件多实体着色提示 As String


    ''' <summary>
    ''' The design library paths are plain strings. Nothing here checks that a path exists, is
    ''' absolute or ends with a separator. Joining them with Path.Combine avoids depending on a
    ''' trailing separator.
    ''' </summary>
    ''' <summary>
    ''' These are plain settable Strings like every other member here, so they are also Nothing
    ''' until assigned.
    ''' </summary>
    Public Shared Property SW设计库路径 As String

    ''' <summary>
    ''' OneFile路径 and SW设计库路径 come from LanguageHelper.基本语言 in the same constructor as the message
    ''' texts. They exist as strings from the first access to Word_list, and nothing here creates
    ''' the folders they name.
    ''' </summary>
    Public Shared Property OneFile路径 As String
#Region "公共变量"
    ''' <summary>
    ''' The 公共变量 region starts here and ends after Part表字段_备用1. It spans the path values, project
    ''' folder values, template paths and many texts and field captions in between. #Region only
    ''' affects folding in the editor and has no effect on the compiled members.
    ''' </summary>
    Public Shared Property 设计库零件路径 As String
    Public Shared Property 设计库装配路径 As String
    Public Shared Property 设计库A4P路径 As String
    Public Shared Property 设计库w文件模板路径 As String
    Public Shared Property 设计库BOM路径 As String
    Public Shared Property 设计库自定义属性文件路径 As String
    ''' <summary>
    ''' Several names carry a single lowercase letter after 设计库, such as 设计库h绘图标准路径 and 设计库c材质库路径.
    ''' The letter is part of the identifier. Because case is ignored, a new 设计库H绘图标准路径 would
    ''' collide with the existing one.
    ''' </summary>
    Public Shared Property 设计库h绘图标准路径 As String
    Public Shared Property 设计库h宏路径 As String
    Public Shared Property 设计库c材质库路径 As String
    Public Shared Property 设计库t图纸格式路径 As String
    Public Shared Property 设计库h焊件切割清单路径 As String
    Public Shared Property 设计库x修订表路径 As String
    Public Shared Property 设计库k草图块路径 As String
    Public Shared Property 设计库y颜色样块路径 As String
    Public Shared Property 设计库w自定义外观路径 As String

    Public Shared Property 设计库r设计日志路径 As String
    ''' <summary>
    ''' 设计库s设计库路径 and SW设计库路径 are separate values. If one is meant to lie inside the other, that
    ''' relation exists only in the strings LanguageHelper.基本语言 supplies. Nothing here derives one
    ''' from the other.
    ''' </summary>
    Public Shared Property 设计库s设计库路径 As String
    Public Shared Property 设计库c常用尺寸路径 As String
    Public Shared Property 设计库h焊件轮廓路径 As String
    ''' <summary>
    ''' 设计库z自定义属性文件路径 and 设计库自定义属性文件路径, declared above, are two distinct properties. The single
    ''' letter makes them different identifiers, and each has its own constructor line and its own
    ''' source member.
    ''' </summary>
    Public Shared Property 设计库z自定义属性文件路径 As String
    Public Shared Property 设计库c冲孔表路径 As String

    ''' <summary>
    ''' 设计库DWG映射路径 and DWG映射模板文件路径 are separate values. Changing one does not update the other, so
    ''' any code that expects one to match the other depends on the source strings alone.
    ''' </summary>
    Public Shared Property 设计库DWG映射路径 As String
    Public Shared Property 设计库DWG库路径 As String
    Public Shared Property 设计库S设置复制路径 As String
    Public Shared Property 设计库w外挂路径 As String
    Public Shared Property 设计库b钣金折弯系数表路径 As String
    ''' <summary>
    ''' Resources路径 and Resources自定义属性文件夹路径 are independent. The second is not derived from the
    ''' first, so a new Resources路径 leaves the second pointing wherever its own source says.
    ''' </summary>
    Public Shared Property Resources路径 As String
    Public Shared Property Resources自定义属性文件夹路径 As String


    ''' <summary>
    ''' 项目路径报价单 through 项目路径专利 are seven values. They are not joined to any project root here, so
    ''' whether each is a full path or just a folder name depends on what LanguageHelper.基本语言
    ''' returns.
    ''' </summary>
    Public Shared Property 项目路径报价单 As String
    Public Shared Property 项目路径开发资料 As String
    Public Shared Property 项目路径照片 As String
    Public Shared Property 项目路径设计参考 As String
    Public Shared Property 项目路径其他文件 As String
    Public Shared Property 项目路径报告 As String
    Public Shared Property 项目路径专利 As String


    Public Shared Property DWG映射模板文件路径 As String
    ''' <summary>
    ''' 零件DOT模板文件路径 and 装配体DOT模板文件路径 follow the same pattern as the other 模板文件路径 values: stored
    ''' whole, with no root folder prepended inside this class.
    ''' </summary>
    Public Shared Property 零件DOT模板文件路径 As String
    Public Shared Property 装配体DOT模板文件路径 As String

    ''' <summary>
    ''' The four MEzbw_ properties differ only in the part before their shared suffix, and that
    ''' suffix is part of each identifier. The constructor has to repeat every name exactly on both
    ''' sides of its assignment.
    ''' </summary>
    Public Shared Property MEzbw_工程图属性模板模板文件路径 As String
    Public Shared Property MEzbw_焊件属性模板模板文件路径 As String
    Public Shared Property MEzbw_零件属性模板模板文件路径 As String
    Public Shared Property MEzbw_装配体属性模板模板文件路径 As String
    Public Shared Property 修订表模板文件路径 As String
    Public Shared Property 绘图标准模板文件路径 As String
    Public Shared Property Part标准模板文件路径 As String
    ''' <summary>
    ''' 全方程BOM表模板文件路径 and 去质量参数全方程BOM表模板文件路径 are separate, and both are separate from 设计库BOM路径.
    ''' Changing the folder value does not move either template value.
    ''' </summary>
    Public Shared Property 全方程BOM表模板文件路径 As String
    Public Shared Property 去质量参数全方程BOM表模板文件路径 As String

    ''' <summary>
    ''' 折弯系数表模板文件路径 and 设计库b钣金折弯系数表路径 are independent. Likewise 冲孔表模板文件路径 and 设计库c冲孔表路径 are
    ''' independent, so a template path and its library folder can point to unrelated places.
    ''' </summary>
    Public Shared Property 折弯系数表模板文件路径 As String
    Public Shared Property 冲孔表模板文件路径 As String

    Public Shared Property 混合实体全参数切割清单模板文件路径 As String


    ''' <summary>
    ''' 打包提示行1 and 打包提示行2 are numbered from 1. 打包目标路径不为空提示 and 已打包到 are separate values and do not
    ''' belong to this numbered pair.
    ''' </summary>
    Public Shared Property 打包提示行1 As String
    Public Shared Property 打包提示行2 As String
    Public Shared Property 没有活动文档 As String
    Public Shared Property 提示保存 As String
    ''' <summary>
    ''' 已打包到 and 的配置 read like fragments of longer sentences. This class stores each as it is, and
    ''' any path, name or count placed next to them must be joined by the code that reads them.
    ''' </summary>
    Public Shared Property 已打包到 As String
    Public Shared Property 的配置 As String
    ''' <summary>
    ''' 缺失代号无法入库, 无代号不可入库 and 代号不可为空 are three separate values. Each needs its own source member and
    ''' constructor line, and none is built from another.
    ''' </summary>
    Public Shared Property 缺失代号无法入库 As String
    Public Shared Property SW系统设置完成 As String
    ''' <summary>
    ''' If these hold custom DateTime format patterns like their names, "yyyyMMddHHmmss" gives 14
    ''' zero-padded digits and "yyyyMMdd" gives 8. The fields run from year down to second, so the
    ''' results sort in time order under plain ordinal comparison. Swapping HH for hh (12-hour) or
    ''' dropping the padding breaks that ordering. Formatting under the current culture uses that
    ''' culture's calendar, so the year digits can differ from Gregorian unless an invariant culture
    ''' is passed.
    ''' </summary>
    ''' <summary>
    ''' These three are ordinary settable strings. The pattern in each name is not enforced, so the
    ''' text is whatever was last assigned, and a change affects every place that reads it.
    ''' </summary>
    Public Shared Property 文件名yyyyMMddHHmmss As String
    Public Shared Property 数据库yyyyMMddHHmmss As String
    ''' <summary>
    ''' 短日期yyyyMMdd and ProdTool_短日期 are distinct properties. Rewording the ProdTool_ label does not
    ''' change this value, and the reverse is also true.
    ''' </summary>
    Public Shared Property 短日期yyyyMMdd As String
    Public Shared Property 邮件地址填写错误将无法接收登录密码 As String
    Public Shared Property 如无误请确定 As String
    ''' <summary>
    ''' The order and activation texts here are display strings only. This class reads no order
    ''' number, email or machine code, and it performs no activation step itself.
    ''' </summary>
    Public Shared Property 邮件单号下单途径出错将造机器码错误应细致检查 As String
    Public Shared Property 如新增模块注册 As String
    Public Shared Property 提示激活 As String
    Public Shared Property 提示使用Datacontrol激活 As String
    Public Shared Property 当前版本 As String
    Public Shared Property 全新安装准备 As String
    Public Shared Property 请选择支付途径和输入订单号及下单邮件 As String
    Public Shared Property 接下来请于windows控制面板卸载本软 As String
    Public Shared Property 请先选择原项目路径 As String
    ''' <summary>
    ''' 新旧路径必选, 路径必选 and 请先选择原项目路径 are three independent values. Whether a path was chosen is
    ''' decided by the code that shows them, not here.
    ''' </summary>
    Public Shared Property 新旧路径必选 As String

    ''' <summary>
    ''' These messages are whole sentences stored as single values. None of them takes a count, path
    ''' or name, and nothing in this class formats them.
    ''' </summary>
    Public Shared Property 对SW的文件引用机制不够了解 As String
    Public Shared Property 无生产文件导出请检查生产文件是否存放于Prod As String
    Public Shared Property 如修改安装路径 As String
    Public Shared Property 数据后台不支持缩略图导出 As String
    ''' <summary>
    ''' 实际导出文件数量为 and its 2, 3 and 4 siblings are four unrelated values. The suffix digits carry no
    ''' meaning in code.
    ''' </summary>
    ''' <summary>
    ''' The four count messages are independent properties, and nothing ties their values together,
    ''' so each one must be set on its own.
    ''' </summary>
    Public Shared Property 实际导出文件数量为 As String
    Public Shared Property 实际导出文件数量为2 As String
    Public Shared Property 实际导出文件数量为3 As String
    ''' <summary>
    ''' 已导出文件数量是, declared near the end, is a fifth export-count text and is independent of the four
    ''' 实际导出文件数量为 values. Rewording the four does not reach it.
    ''' </summary>
    Public Shared Property 实际导出文件数量为4 As String
    Public Shared Property 邮件发送成功 As String
    Public Shared Property 邮件发送失败 As String

    Public Shared Property 请先登录网络账号 As String
    Public Shared Property 请输入问题或意见 As String


    Public Shared Property 单机激活已完成请勿重复激活 As String
    Public Shared Property 退出 As String
    ''' <summary>
    ''' 刹车, 批处理已强制中断 and 左键刹车右键菜单 are only wording. Whatever halts a batch run lies outside this
    ''' class, and assigning these values changes text alone.
    ''' </summary>
    Public Shared Property 刹车 As String
    Public Shared Property 批处理已强制中断 As String
    Public Shared Property 左键刹车右键菜单 As String
    Public Shared Property 自动备份运行中 As String

    ''' <summary>
    ''' The table field values are only strings. Nothing ties any of them to a real column, grid or
    ''' stored record, so a changed value is not checked against data already saved under the old
    ''' name.
    ''' </summary>
    ''' <summary>
    ''' The captions are plain text with no uniqueness check. If two are given the same value, this
    ''' class cannot tell them apart, so a lookup by caption could match the wrong one.
    ''' </summary>
    Public Shared Property 外挂表字段_名称 As String
    ''' <summary>
    ''' Together with 外挂表字段_名称 just above, there are seven 外挂表字段_ captions. Each one is separate
    ''' from the plain word it resembles, such as 名称 or 说明 near the end.
    ''' </summary>
    Public Shared Property 外挂表字段_对象 As String
    Public Shared Property 外挂表字段_工具分类 As String
    Public Shared Property 外挂表字段_模块名 As String
    Public Shared Property 外挂表字段_说明 As String
    Public Shared Property 外挂表字段_工具路径 As String
    Public Shared Property 外挂表字段_类型 As String
    ''' <summary>
    ''' 表字段_代号, 表字段_名称, 表字段_配置 and 表字段_部件分类 have no Prod prefix and sit among Prod表字段_ entries. They
    ''' are distinct from 代号, 名称, 配置 and 部件分类 declared near the end, so a caption and the matching
    ''' plain word can hold different text.
    ''' </summary>
    Public Shared Property Prod表字段_清单名称 As String
    Public Shared Property 表字段_代号 As String
    Public Shared Property 表字段_名称 As String
    Public Shared Property 表字段_配置 As String
    Public Shared Property 表字段_部件分类 As String
    Public Shared Property Prod表字段_版本 As String

    ''' <summary>
    ''' Counting Prod表字段_清单名称 and Prod表字段_版本 above, there are sixteen Prod表字段_ captions. All are set
    ''' by consecutive constructor lines apart from Prod表字段_清单名称, which is followed by the four 表字段_
    ''' lines.
    ''' </summary>
    Public Shared Property Prod表字段_数量 As String
    Public Shared Property Prod表字段_设计者 As String
    Public Shared Property Prod表字段_文件区分 As String
    Public Shared Property Prod表字段_来源 As String
    Public Shared Property Prod表字段_扩展名 As String
    Public Shared Property Prod表字段_标记 As String
    Public Shared Property Prod表字段_文件名 As String
    Public Shared Property Prod表字段_路径 As String
    Public Shared Property Prod表字段_工艺 As String
    Public Shared Property Prod表字段_喷涂 As String
    Public Shared Property Prod表字段_型号 As String
    Public Shared Property Prod表字段_素材 As String
    Public Shared Property Prod表字段_质量 As String
    Public Shared Property Prod表字段_表面积 As String
    ''' <summary>
    ''' 置顶展开面, 已钉住 and 已悬浮 sit between field captions, but they behave like every other value here.
    ''' Their position in the declarations has no effect on what they hold.
    ''' </summary>
    Public Shared Property 置顶展开面 As String
    Public Shared Property Part表字段_更新时间 As String
    Public Shared Property 已钉住 As String
    Public Shared Property 已悬浮 As String

    ''' <summary>
    ''' Part表字段_备用1 is the last member inside the 公共变量 region and Part表字段_备用2 the first outside it.
    ''' Because #Region affects only the editor, the two behave the same.
    ''' </summary>
    Public Shared Property Part表字段_备用1 As String
#End Region
    Public Shared Property Part表字段_备用2 As String
    Public Shared Property Part表字段_参数串 As String
    Public Shared Property Part表字段_路径 As String
    Public Shared Property Part表字段_已参数化 As String

    ''' <summary>
    ''' Parm顶级路径 through Parm多配置实例 are sixteen values. Parm缩略图 is separate from 缩略图 and 备份表字段_缩略图,
    ''' and Parm尺寸名 and Parm尺寸值 are separate from 尺寸名 and 尺寸值 further down.
    ''' </summary>
    Public Shared Property Parm顶级路径 As String
    Public Shared Property Parm缩略图 As String
    Public Shared Property Parm尺寸名 As String
    Public Shared Property Parm尺寸值 As String
    Public Shared Property Parm阵列 As String
    Public Shared Property Parm缩写 As String
    Public Shared Property Parm图片路径 As String
    Public Shared Property Parm配置 As String
    Public Shared Property Parm重命名 As String
    ''' <summary>
    ''' Parm下限, Parm上限 and Parm增量 are text, not numbers. No bound or step is stored or enforced
    ''' here, and 不符合增量指定推荐设置为 below is only the wording that accompanies such a check elsewhere.
    ''' </summary>
    Public Shared Property Parm下限 As String
    Public Shared Property Parm上限 As String
    Public Shared Property Parm增量 As String
    Public Shared Property Parm方程式 As String
    Public Shared Property Parm参数化部件 As String
    Public Shared Property Parm可压缩实例 As String
    Public Shared Property Parm多配置实例 As String
    Public Shared Property 不符合增量指定推荐设置为 As String

    ''' <summary>
    ''' 备份表字段_缩略图 through 备份表字段_图片路径 are eight captions. 备份表字段_图片路径 and the plain 图片路径 property are
    ''' separate, so each needs its own source value.
    ''' </summary>
    Public Shared Property 备份表字段_缩略图 As String
    Public Shared Property 备份表字段_关键词 As String
    Public Shared Property 备份表字段_重要等级 As String
    Public Shared Property 备份表字段_变更时间 As String
    Public Shared Property 备份表字段_变更内容 As String
    Public Shared Property 备份表字段_打包路径 As String
    Public Shared Property 备份表字段_项目名称 As String
    Public Shared Property 备份表字段_图片路径 As String


    Public Shared Property 迁移后的项目仅可通过DataControl导出生产文件 As String
    ''' <summary>
    ''' The four dgvcutlist字段_ captions are separate from 属性名, 属性值 and 切割清单项目名 declared near the
    ''' end. A grid header and a matching label can therefore differ.
    ''' </summary>
    Public Shared Property dgvcutlist字段_部件路径 As String
    Public Shared Property dgvcutlist字段_切割清单项目名 As String
    Public Shared Property dgvcutlist字段_属性名 As String
    Public Shared Property dgvcutlist字段_属性值 As String

    Public Shared Property 未选择任何数据 As String
    Public Shared Property 没有记录不能导出数据 As String
    ''' <summary>
    ''' 未选择任何数据, 没有记录不能导出数据 and 文件保存位置 are independent texts. This class neither counts records nor
    ''' picks a save location.
    ''' </summary>
    Public Shared Property 文件保存位置 As String

    Public Shared Property 数据导出成功 As String
    Public Shared Property 已删除条数提示 As String
    Public Shared Property 文件不存在 As String
    Public Shared Property 该路径备份已不存在 As String

    Public Shared Property 激活校验失败 As String
    Public Shared Property 机器码已复制到剪贴板 As String
    Public Shared Property 请输入用激活码 As String
    Public Shared Property 激活码无效 As String

    Public Shared Property 初始化提示行1 As String
    Public Shared Property 初始化提示行2 As String
    Public Shared Property 初始化提示行3 As String
    Public Shared Property 数据库初始化提示 As String
    Public Shared Property 数据库初始化完成 As String
    ''' <summary>
    ''' Values ending in 因为 or 于, such as 数据库初始化失败因为 and 数据导出完成并保存于, are stored without any reason
    ''' or path. The caller appends that detail.
    ''' </summary>
    Public Shared Property 数据库初始化失败因为 As String
    Public Shared Property 数据导出完成并保存于 As String
    Public Shared Property 数据导出失败因为 As String
    Public Shared Property 数据库压缩完成 As String
    Public Shared Property 数据库压缩失败因为 As String

    Public Shared Property 提示单机激活许可备份失败 As String
    Public Shared Property 提示用户信息备份失败 As String
    Public Shared Property 重要 As String
    Public Shared Property 提示数据库备份失败 As String
    Public Shared Property 提示配置文件备份失败 As String

    ''' <summary>
    ''' The four 系统备份 and 系统还原 notices cover the two outcomes of two operations. Each is its own
    ''' property, so all four need a constructor line and a source member.
    ''' </summary>
    Public Shared Property 系统备份完成通知 As String
    Public Shared Property 系统备份失败通知 As String
    Public Shared Property 系统还原完成通知 As String
    Public Shared Property 系统还原失败通知 As String
    Public Shared Property 本命令不可独立运行 As String
    Public Shared Property 断网提示 As String
    Public Shared Property 未连接网络 As String
    Public Shared Property 正在使用代理服务器 As String
    ''' <summary>
    ''' Identifiers may mix scripts, as ﾕｰｻﾞﾃﾞｰﾀ正確 and 更新情報準備中 do. The constructor line must spell
    ''' the name with the same characters as the declaration and the LanguageHelper.基本语言 member.
    ''' </summary>
    Public Shared Property ﾕｰｻﾞﾃﾞｰﾀ正確 As String
    Public Shared Property 更新情報準備中 As String
    Public Shared Property 未检查到任何更新 As String
    Public Shared Property 该版本 As String
    Public Shared Property 已是最新版本 As String
    ''' <summary>
    ''' 该版本, 已是最新版本 and 当前最新版本为 are stored apart. This class holds no version number and performs no
    ''' comparison, so any version text shown beside them comes from the caller.
    ''' </summary>
    Public Shared Property 当前最新版本为 As String
    Public Shared Property 即将下载 As String
    Public Shared Property 下载完成 As String
    Public Shared Property 更新完成 As String

    Public Shared Property 请先完成模块注册 As String
    Public Shared Property 请先完成模块预设置 As String

    Public Shared Property 请查看禁用邮件列表 As String
    Public Shared Property 提示删除SW设计库 As String

    ''' <summary>
    ''' 初始项目序号不可小于1 and 初始项目序号不可为0 below are two separate messages. No starting number is stored or
    ''' checked here.
    ''' </summary>
    Public Shared Property 初始项目序号不可小于1 As String
    ''' <summary>
    ''' An auto-implemented property named 法兰 would generate a hidden backing field called _法兰 and
    ''' clash with this property. Names starting with an underscore need that care in this class.
    ''' </summary>
    Public Shared Property _法兰 As String
    Public Shared Property 空格法兰 As String

    Public Shared Property 请输入设计者 As String
    Public Shared Property 测试项目 As String
    Public Shared Property 模板文件部署已完成 As String
    Public Shared Property 机械锁已创建 As String
    Public Shared Property 部署确认 As String
    Public Shared Property 初始项目序号不可为0 As String
    Public Shared Property 星参数必填 As String
    ''' <summary>
    ''' 部件初始序号应大于最大序号 and 项目初始序号应大于最大序号 are texts only. No maximum is tracked here, so the
    ''' comparison they describe happens where they are shown.
    ''' </summary>
    Public Shared Property 部件初始序号应大于最大序号 As String
    Public Shared Property 项目初始序号应大于最大序号 As String
    ''' <summary>
    ''' 反对C盘 and 建议DE盘 are independent values. Nothing in this class inspects a drive or a path
    ''' prefix.
    ''' </summary>
    Public Shared Property 反对C盘 As String
    Public Shared Property 建议DE盘 As String
    Public Shared Property 提示SY系统备份 As String
    Public Shared Property 是否继续运行 As String
    Public Shared Property 务请创建一个项目 As String
    Public Shared Property 属性标签模板创建完成 As String
    Public Shared Property 初始化已完成 As String
    ''' <summary>
    ''' 删除Locked is an ordinary String property. The Latin part of its name is part of the
    ''' identifier and adds no behavior.
    ''' </summary>
    Public Shared Property 删除Locked As String
    Public Shared Property 创建项目 As String
    Public Shared Property 请输入待创建项目名称 As String
    Public Shared Property 请输入部件名称 As String
    Public Shared Property 该项目路径已存在 As String
    Public Shared Property 已创建 As String
    Public Shared Property 请先创建项目路径 As String
    Public Shared Property 文件已经存在 As String
    Public Shared Property 项目文件夹 As String
    Public Shared Property 多个SW启动警告 As String
    ''' <summary>
    ''' SW文件夹Prod文件夹备份系统文件夹应不同 is only the wording of a rule. No folder values are compared here.
    ''' </summary>
    Public Shared Property SW文件夹Prod文件夹备份系统文件夹应不同 As String
    Public Shared Property 请添加No1 As String
    Public Shared Property 请检查文件区分格式 As String
    Public Shared Property 请先处理失败文件 As String
    Public Shared Property 请添加名称 As String
    Public Shared Property Prod清单创建失败失败可能原因如下 As String
    Public Shared Property 重复代号移除 As String
    ''' <summary>
    ''' 预定义 and 计算值 are two short labels with separate storage. Rewording one leaves the other
    ''' unchanged.
    ''' </summary>
    Public Shared Property 预定义 As String
    Public Shared Property 计算值 As String
    Public Shared Property 请通过筛选输入Prod清单名称 As String
    ''' <summary>
    ''' 无子元件被选中提示 and 无子元件被选中是否将装配全部子元件保存为独立文件 are separate properties, so both need updating when
    ''' the wording changes.
    ''' </summary>
    Public Shared Property 无子元件被选中提示 As String
    Public Shared Property 无子元件被选中是否将装配全部子元件保存为独立文件 As String
    Public Shared Property 该部件为无附件记录 As String
    Public Shared Property 请完成初始化过程 As String
    Public Shared Property 当前文件路径是 As String
    Public Shared Property 本命令仅支持第3 As String
    Public Shared Property 本命令仅支持SW2019及以上版本 As String
    Public Shared Property SW2018以下版本应谨慎使用 As String
    ''' <summary>
    ''' From here on, properties are written out in full with a private Shared backing field instead
    ''' of in auto-implemented form. They behave the same: Get returns the field and Set stores the
    ''' value. The constructor assigns them through these setters like any other property.
    ''' </summary>
    Public Shared Property 缩略图并未删除() As String
        Get
            ' The getter returns the field as it is, with no fallback, so a Nothing source value
            ' is passed straight to the caller.
            Return _缩略图并未删除
        End Get
        Set(ByVal value As String)
            ' The setter stores the incoming value unchanged. Assigning Nothing or an empty string
            ' keeps exactly that.
            _缩略图并未删除 = value
        End Set
    End Property
    ''' <summary>
    ''' The field is Private but Shared, so it is reachable from every part of the partial class
    ''' Word_list. An auto-implemented property of the same name would generate a field called
    ''' _缩略图并未删除 and clash with it.
    ''' </summary>
    Private Shared _缩略图并未删除 As String
    Public Shared Property 备份文件并未删除() As String
        Get
            Return _备份文件并未删除
        End Get
        Set(ByVal value As String)
            _备份文件并未删除 = value
        End Set
    End Property
    Private Shared _备份文件并未删除 As String
    Public Shared Property 数量大于1的部件不可刷新() As String
        Get
            Return _数量大于1的部件不可刷新
        End Get
        Set(ByVal value As String)
            _数量大于1的部件不可刷新 = value
        End Set
    End Property
    Private Shared _数量大于1的部件不可刷新 As String
    ''' <summary>
    ''' 移动到Prod and 是否清除Prod存储库外原文件 are wording only. No file is moved or deleted by anything in
    ''' this class.
    ''' </summary>
    Public Shared Property 移动到Prod() As String
        Get
            Return _移动到Prod
        End Get
        Set(ByVal value As String)
            _移动到Prod = value
        End Set
    End Property
    Private Shared _移动到Prod As String
    Public Shared Property 件生产文件未经替换() As String
        Get
            Return _件生产文件未经替换
        End Get
        Set(ByVal value As String)
            _件生产文件未经替换 = value
        End Set
    End Property
    Private Shared _件生产文件未经替换 As String
    Public Shared Property 是否清除Prod存储库外原文件() As String
        Get
            Return _是否清除Prod存储库外原文件
        End Get
        Set(ByVal value As String)
            _是否清除Prod存储库外原文件 = value
        End Set
    End Property
    Private Shared _是否清除Prod存储库外原文件 As String
    ''' <summary>
    ''' 移动了 and 替换了 read like fragments that go next to a count. Nothing here inserts a number, so
    ''' the caller joins count and text.
    ''' </summary>
    Public Shared Property 移动了() As String
        Get
            Return _移动了
        End Get
        Set(ByVal value As String)
            _移动了 = value
        End Set
    End Property
    Private Shared _移动了 As String
    Public Shared Property 替换了() As String
        Get
            Return _替换了
        End Get
        Set(ByVal value As String)
            _替换了 = value
        End Set
    End Property
    Private Shared _替换了 As String
    Public Shared Property 在SW文件同级目录发现生产文件() As String
        Get
            Return _在SW文件同级目录发现生产文件
        End Get
        Set(ByVal value As String)
            _在SW文件同级目录发现生产文件 = value
        End Set
    End Property
    Private Shared _在SW文件同级目录发现生产文件 As String
    Public Shared Property 如果Prod存储库中已存在相同文件() As String
        Get
            Return _如果Prod存储库中已存在相同文件
        End Get
        Set(ByVal value As String)
            _如果Prod存储库中已存在相同文件 = value
        End Set
    End Property
    Private Shared _如果Prod存储库中已存在相同文件 As String
    ''' <summary>
    ''' 仅装配下可添加数量属性, 属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 and Prodtools不建议添加属性数量 are three separate
    ''' messages. Each has its own field and constructor line.
    ''' </summary>
    Public Shared Property 仅装配下可添加数量属性() As String
        Get
            Return _仅装配下可添加数量属性
        End Get
        Set(ByVal value As String)
            _仅装配下可添加数量属性 = value
        End Set
    End Property
    Private Shared _仅装配下可添加数量属性 As String
    Public Shared Property 属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉() As String
        Get
            Return _属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉
        End Get
        Set(ByVal value As String)
            _属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 = value
        End Set
    End Property
    Private Shared _属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 As String
    Public Shared Property Prodtools不建议添加属性数量() As String
        Get
            Return _Prodtools不建议添加属性数量
        End Get
        Set(ByVal value As String)
            _Prodtools不建议添加属性数量 = value
        End Set
    End Property
    Private Shared _Prodtools不建议添加属性数量 As String
    ''' <summary>
    ''' 请输入占位位数 is prompt text only. No digit count is parsed or validated here.
    ''' </summary>
    Public Shared Property 请输入占位位数() As String
        Get
            Return _请输入占位位数
        End Get
        Set(ByVal value As String)
            _请输入占位位数 = value
        End Set
    End Property
    Private Shared _请输入占位位数 As String

    ''' <summary>
    ''' The ProdTool_ values are independent strings. No ordering, uniqueness or length limit is
    ''' kept among them here.
    ''' </summary>
    ''' <summary>
    ''' The ProdTool_ properties are independent values, and setting one leaves the others as they
    ''' were. A language switch has to assign each of them, or the labels it skips keep their
    ''' previous language.
    ''' </summary>
    Public Shared Property ProdTool_装配名() As String
        Get
            ' The ProdTool_ getters return their fields just like the properties above, so reading
            ' a label before a different text is assigned gives the value the constructor copied.
            Return _ProdTool_装配名
        End Get
        Set(ByVal value As String)
            _ProdTool_装配名 = value
        End Set
    End Property
    Private Shared _ProdTool_装配名 As String
    ''' <summary>
    ''' ProdTool_短日期 and 短日期yyyyMMdd are distinct properties with separate fields, so changing one
    ''' leaves the other unchanged.
    ''' </summary>
    Public Shared Property ProdTool_短日期() As String
        Get
            Return _ProdTool_短日期
        End Get
        Set(ByVal value As String)
            _ProdTool_短日期 = value
        End Set
    End Property
    Private Shared _ProdTool_短日期 As String
    Public Shared Property ProdTool_版本自定义() As String
        Get
            Return _ProdTool_版本自定义
        End Get
        Set(ByVal value As String)
            _ProdTool_版本自定义 = value
        End Set
    End Property
    Private Shared _ProdTool_版本自定义 As String
    ''' <summary>
    ''' ProdTool_TDO项目名有扩展 and ProdTool_TDO项目名 below are two labels. Their shared stem does not tie
    ''' their values together.
    ''' </summary>
    Public Shared Property ProdTool_TDO项目名有扩展() As String
        Get
            Return _ProdTool_TDO项目名有扩展
        End Get
        Set(ByVal value As String)
            _ProdTool_TDO项目名有扩展 = value
        End Set
    End Property
    Private Shared _ProdTool_TDO项目名有扩展 As String
    Public Shared Property ProdTool_TDO项目名() As String
        Get
            Return _ProdTool_TDO项目名
        End Get
        Set(ByVal value As String)
            _ProdTool_TDO项目名 = value
        End Set
    End Property
    Private Shared _ProdTool_TDO项目名 As String
    Public Shared Property ProdTool_文件名() As String
        Get
            Return _ProdTool_文件名
        End Get
        Set(ByVal value As String)
            _ProdTool_文件名 = value
        End Set
    End Property
    Private Shared _ProdTool_文件名 As String
    ''' <summary>
    ''' ProdTool_位限数 holds text, not a number. No limit is applied in this class.
    ''' </summary>
    Public Shared Property ProdTool_位限数() As String
        Get
            Return _ProdTool_位限数
        End Get
        Set(ByVal value As String)
            _ProdTool_位限数 = value
        End Set
    End Property
    Private Shared _ProdTool_位限数 As String
    Public Shared Property ProdTool_TDO代号() As String
        Get
            Return _ProdTool_TDO代号
        End Get
        Set(ByVal value As String)
            _ProdTool_TDO代号 = value
        End Set
    End Property
    Private Shared _ProdTool_TDO代号 As String
    Public Shared Property ProdTool_属性() As String
        Get
            Return _ProdTool_属性
        End Get
        Set(ByVal value As String)
            _ProdTool_属性 = value
        End Set
    End Property
    Private Shared _ProdTool_属性 As String
    Public Shared Property ProdTool_自定义() As String
        Get
            Return _ProdTool_自定义
        End Get
        Set(ByVal value As String)
            _ProdTool_自定义 = value
        End Set
    End Property
    Private Shared _ProdTool_自定义 As String
    ''' <summary>
    ''' ProdTool_自然数 and ProdTool_TDO代号 have counterparts in the wording of 必须包括自然数或TDO代号, but that
    ''' message is stored separately and does not change when these do.
    ''' </summary>
    Public Shared Property ProdTool_自然数() As String
        Get
            Return _ProdTool_自然数
        End Get
        Set(ByVal value As String)
            _ProdTool_自然数 = value
        End Set
    End Property
    Private Shared _ProdTool_自然数 As String
    Public Shared Property ProdTool_层级() As String
        Get
            Return _ProdTool_层级
        End Get
        Set(ByVal value As String)
            _ProdTool_层级 = value
        End Set
    End Property
    Private Shared _ProdTool_层级 As String
    Public Shared Property ProdTool_组件标记() As String
        Get
            Return _ProdTool_组件标记
        End Get
        Set(ByVal value As String)
            _ProdTool_组件标记 = value
        End Set
    End Property
    Private Shared _ProdTool_组件标记 As String
    Public Shared Property ProdTool_零件标记() As String
        Get
            Return _ProdTool_零件标记
        End Get
        Set(ByVal value As String)
            _ProdTool_零件标记 = value
        End Set
    End Property
    Private Shared _ProdTool_零件标记 As String
    Public Shared Property 扩展() As String
        Get
            Return _扩展
        End Get
        Set(ByVal value As String)
            _扩展 = value
        End Set
    End Property
    Private Shared _扩展 As String
    ''' <summary>
    ''' 工号 and 部件序号 are captions with separate fields. 必须包括部件序号 and 代号7元素序列必须包含工号 further down are
    ''' independent messages that only share words with them.
    ''' </summary>
    Public Shared Property 工号() As String
        Get
            Return _工号
        End Get
        Set(ByVal value As String)
            _工号 = value
        End Set
    End Property
    Private Shared _工号 As String
    Public Shared Property 部件序号() As String
        Get
            Return _部件序号
        End Get
        Set(ByVal value As String)
            _部件序号 = value
        End Set
    End Property
    Private Shared _部件序号 As String
    ''' <summary>
    ''' 请勿重复使用 keeps its own field, separate from the auto-implemented 请勿重复 near the top. Both are
    ''' set by the constructor.
    ''' </summary>
    Public Shared Property 请勿重复使用() As String
        Get
            Return _请勿重复使用
        End Get
        Set(ByVal value As String)
            _请勿重复使用 = value
        End Set
    End Property
    Private Shared _请勿重复使用 As String
    ''' <summary>
    ''' 特征字符 and 特征字符必填 are separate. A different caption does not update the matching
    ''' required-field message.
    ''' </summary>
    Public Shared Property 特征字符() As String
        Get
            Return _特征字符
        End Get
        Set(ByVal value As String)
            _特征字符 = value
        End Set
    End Property
    Private Shared _特征字符 As String
    Public Shared Property 特征字符必填() As String
        Get
            Return _特征字符必填
        End Get
        Set(ByVal value As String)
            _特征字符必填 = value
        End Set
    End Property
    Private Shared _特征字符必填 As String
    Public Shared Property 必须包括自然数或TDO代号() As String
        Get
            Return _必须包括自然数或TDO代号
        End Get
        Set(ByVal value As String)
            _必须包括自然数或TDO代号 = value
        End Set
    End Property
    Private Shared _必须包括自然数或TDO代号 As String
    ''' <summary>
    ''' 请20位以内 is only wording. No length check exists in this class, so any limit must be enforced
    ''' by the code that shows it.
    ''' </summary>
    Public Shared Property 请20位以内() As String
        Get
            Return _请20位以内
        End Get
        Set(ByVal value As String)
            _请20位以内 = value
        End Set
    End Property
    Private Shared _请20位以内 As String
    ''' <summary>
    ''' 已保存 and 已清除 are short status texts stored independently, each with its own field.
    ''' </summary>
    Public Shared Property 已保存() As String
        Get
            Return _已保存
        End Get
        Set(ByVal value As String)
            _已保存 = value
        End Set
    End Property
    Private Shared _已保存 As String
    Public Shared Property 已清除() As String
        Get
            Return _已清除
        End Get
        Set(ByVal value As String)
            _已清除 = value
        End Set
    End Property
    Private Shared _已清除 As String
    ''' <summary>
    ''' 存在重复新名称 is only a message. No names are collected or compared in this class.
    ''' </summary>
    Public Shared Property 存在重复新名称() As String
        Get
            Return _存在重复新名称
        End Get
        Set(ByVal value As String)
            _存在重复新名称 = value
        End Set
    End Property
    Private Shared _存在重复新名称 As String
    Public Shared Property UAC设置提示() As String
        Get
            Return _UAC设置提示
        End Get
        Set(ByVal value As String)
            _UAC设置提示 = value
        End Set
    End Property
    Private Shared _UAC设置提示 As String
    Public Shared Property 打包目标路径不为空提示() As String
        Get
            Return _打包目标路径不为空提示
        End Get
        Set(ByVal value As String)
            _打包目标路径不为空提示 = value
        End Set
    End Property
    Private Shared _打包目标路径不为空提示 As String
    Public Shared Property 文件占用无法清除() As String
        Get
            Return _文件占用无法清除
        End Get
        Set(ByVal value As String)
            _文件占用无法清除 = value
        End Set
    End Property
    Private Shared _文件占用无法清除 As String
    ''' <summary>
    ''' 没有粉色待修改属性 and 没有待修复黄色标记部件 further down mention colours in their names, but they hold text
    ''' only. No colour is stored or applied here.
    ''' </summary>
    Public Shared Property 没有粉色待修改属性() As String
        Get
            Return _没有粉色待修改属性
        End Get
        Set(ByVal value As String)
            _没有粉色待修改属性 = value
        End Set
    End Property
    Private Shared _没有粉色待修改属性 As String
    Public Shared Property 属性修改完成前禁止排序() As String
        Get
            Return _属性修改完成前禁止排序
        End Get
        Set(ByVal value As String)
            _属性修改完成前禁止排序 = value
        End Set
    End Property
    Private Shared _属性修改完成前禁止排序 As String
    Public Shared Property 不可为空() As String
        Get
            Return _不可为空
        End Get
        Set(ByVal value As String)
            _不可为空 = value
        End Set
    End Property
    Private Shared _不可为空 As String
    ''' <summary>
    ''' The yesnocancel and yesno texts are separate values. Nothing here binds either to a
    ''' particular MessageBoxButtons choice, so the caller must pick the matching buttons.
    ''' </summary>
    ''' <summary>
    ''' These two properties share a stem but hold separate values. Changing one leaves the other as
    ''' it was, so both need the new text when the language changes.
    ''' </summary>
    Public Shared Property 需要切割清单信息yesnocancel() As String
        Get
            Return _需要切割清单信息yesnocancel
        End Get
        Set(ByVal value As String)
            _需要切割清单信息yesnocancel = value
        End Set
    End Property
    Private Shared _需要切割清单信息yesnocancel As String
    Public Shared Property 需要切割清单信息yesno() As String
        Get
            Return _需要切割清单信息yesno
        End Get
        Set(ByVal value As String)
            _需要切割清单信息yesno = value
        End Set
    End Property
    Private Shared _需要切割清单信息yesno As String
    ''' <summary>
    ''' The long cut-list and drawing messages from here to 装配下暂不支持多选切割清单 are independent
    ''' properties. Each one needs its own constructor line when wording is added or changed.
    ''' </summary>
    Public Shared Property 本命令要求工程图与部件同名要求部件与工程图在同级目录下() As String
        Get
            Return _本命令要求工程图与部件同名要求部件与工程图在同级目录下
        End Get
        Set(ByVal value As String)
            _本命令要求工程图与部件同名要求部件与工程图在同级目录下 = value
        End Set
    End Property
    Private Shared _本命令要求工程图与部件同名要求部件与工程图在同级目录下 As String
    Public Shared Property 没有多实体可以提取信息() As String
        Get
            Return _没有多实体可以提取信息
        End Get
        Set(ByVal value As String)
            _没有多实体可以提取信息 = value
        End Set
    End Property
    Private Shared _没有多实体可以提取信息 As String
    Public Shared Property 批量模式将删除所有已经存在的同名工程图() As String
        Get
            Return _批量模式将删除所有已经存在的同名工程图
        End Get
        Set(ByVal value As String)
            _批量模式将删除所有已经存在的同名工程图 = value
        End Set
    End Property
    Private Shared _批量模式将删除所有已经存在的同名工程图 As String
    Public Shared Property 请完成切割清单属性修改再做输出() As String
        Get
            Return _请完成切割清单属性修改再做输出
        End Get
        Set(ByVal value As String)
            _请完成切割清单属性修改再做输出 = value
        End Set
    End Property
    Private Shared _请完成切割清单属性修改再做输出 As String
    Public Shared Property 文件名插入到Description() As String
        Get
            Return _文件名插入到Description
        End Get
        Set(ByVal value As String)
            _文件名插入到Description = value
        End Set
    End Property
    Private Shared _文件名插入到Description As String
    Public Shared Property 在零件中是否存在对应的切割清单项目名() As String
        Get
            Return _在零件中是否存在对应的切割清单项目名
        End Get
        Set(ByVal value As String)
            _在零件中是否存在对应的切割清单项目名 = value
        End Set
    End Property
    Private Shared _在零件中是否存在对应的切割清单项目名 As String
    Public Shared Property 改写切割清单项目名不可修改其他() As String
        Get
            Return _改写切割清单项目名不可修改其他
        End Get
        Set(ByVal value As String)
            _改写切割清单项目名不可修改其他 = value
        End Set
    End Property
    Private Shared _改写切割清单项目名不可修改其他 As String
    Public Shared Property 设计树下的错误节点选择提示() As String
        Get
            Return _设计树下的错误节点选择提示
        End Get
        Set(ByVal value As String)
            _设计树下的错误节点选择提示 = value
        End Set
    End Property
    Private Shared _设计树下的错误节点选择提示 As String
    Public Shared Property 装配下暂不支持多选切割清单() As String
        Get
            Return _装配下暂不支持多选切割清单
        End Get
        Set(ByVal value As String)
            _装配下暂不支持多选切割清单 = value
        End Set
    End Property
    Private Shared _装配下暂不支持多选切割清单 As String
    Public Shared Property 项目统计使用要求() As String
        Get
            Return _项目统计使用要求
        End Get
        Set(ByVal value As String)
            _项目统计使用要求 = value
        End Set
    End Property
    Private Shared _项目统计使用要求 As String
    ''' <summary>
    ''' 与SW文件同名的文件无需添加 and 请勿重复添加相同附件 are only messages. This class keeps no attachment list and
    ''' detects no duplicates.
    ''' </summary>
    Public Shared Property 与SW文件同名的文件无需添加() As String
        Get
            Return _与SW文件同名的文件无需添加
        End Get
        Set(ByVal value As String)
            _与SW文件同名的文件无需添加 = value
        End Set
    End Property
    Private Shared _与SW文件同名的文件无需添加 As String
    Public Shared Property 请勿重复添加相同附件() As String
        Get
            Return _请勿重复添加相同附件
        End Get
        Set(ByVal value As String)
            _请勿重复添加相同附件 = value
        End Set
    End Property
    Private Shared _请勿重复添加相同附件 As String
    Public Shared Property 附件表还未加入SW系统表() As String
        Get
            Return _附件表还未加入SW系统表
        End Get
        Set(ByVal value As String)
            _附件表还未加入SW系统表 = value
        End Set
    End Property
    Private Shared _附件表还未加入SW系统表 As String
    Public Shared Property 请先做项目统计() As String
        Get
            Return _请先做项目统计
        End Get
        Set(ByVal value As String)
            _请先做项目统计 = value
        End Set
    End Property
    Private Shared _请先做项目统计 As String
    Public Shared Property 统计状态不可使用() As String
        Get
            Return _统计状态不可使用
        End Get
        Set(ByVal value As String)
            _统计状态不可使用 = value
        End Set
    End Property
    Private Shared _统计状态不可使用 As String
    ''' <summary>
    ''' 属性名请勿包含冒号 states a rule but enforces none. Any colon check belongs to the code that shows
    ''' this text.
    ''' </summary>
    Public Shared Property 属性名请勿包含冒号() As String
        Get
            Return _属性名请勿包含冒号
        End Get
        Set(ByVal value As String)
            _属性名请勿包含冒号 = value
        End Set
    End Property
    Private Shared _属性名请勿包含冒号 As String
    Public Shared Property 仅支持此路径下的文件() As String
        Get
            Return _仅支持此路径下的文件
        End Get
        Set(ByVal value As String)
            _仅支持此路径下的文件 = value
        End Set
    End Property
    Private Shared _仅支持此路径下的文件 As String
    Public Shared Property 请检查是否有无后缀文件() As String
        Get
            Return _请检查是否有无后缀文件
        End Get
        Set(ByVal value As String)
            _请检查是否有无后缀文件 = value
        End Set
    End Property
    Private Shared _请检查是否有无后缀文件 As String
    Public Shared Property 同名工程图已更新() As String
        Get
            Return _同名工程图已更新
        End Get
        Set(ByVal value As String)
            _同名工程图已更新 = value
        End Set
    End Property
    Private Shared _同名工程图已更新 As String
    ''' <summary>
    ''' 路径批处理不支持添加数量 and 属性管理器添加数量 are two separate values, even though both mention adding a
    ''' quantity.
    ''' </summary>
    Public Shared Property 路径批处理不支持添加数量() As String
        Get
            Return _路径批处理不支持添加数量
        End Get
        Set(ByVal value As String)
            _路径批处理不支持添加数量 = value
        End Set
    End Property
    Private Shared _路径批处理不支持添加数量 As String
    Public Shared Property 不支持TDOF2重命名() As String
        Get
            Return _不支持TDOF2重命名
        End Get
        Set(ByVal value As String)
            _不支持TDOF2重命名 = value
        End Set
    End Property
    Private Shared _不支持TDOF2重命名 As String
    Public Shared Property 属性管理器添加数量() As String
        Get
            Return _属性管理器添加数量
        End Get
        Set(ByVal value As String)
            _属性管理器添加数量 = value
        End Set
    End Property
    Private Shared _属性管理器添加数量 As String
    Public Shared Property 打开失败() As String
        Get
            Return _打开失败
        End Get
        Set(ByVal value As String)
            _打开失败 = value
        End Set
    End Property
    Private Shared _打开失败 As String
    ''' <summary>
    ''' 存在非TDOcnv标准格式, 存在文件区分避让 and 只读文件被跳过 are separate result texts. Nothing here counts the files
    ''' they refer to.
    ''' </summary>
    Public Shared Property 存在非TDOcnv标准格式() As String
        Get
            Return _存在非TDOcnv标准格式
        End Get
        Set(ByVal value As String)
            _存在非TDOcnv标准格式 = value
        End Set
    End Property
    Private Shared _存在非TDOcnv标准格式 As String
    Public Shared Property 存在文件区分避让() As String
        Get
            Return _存在文件区分避让
        End Get
        Set(ByVal value As String)
            _存在文件区分避让 = value
        End Set
    End Property
    Private Shared _存在文件区分避让 As String
    Public Shared Property 只读文件被跳过() As String
        Get
            Return _只读文件被跳过
        End Get
        Set(ByVal value As String)
            _只读文件被跳过 = value
        End Set
    End Property
    Private Shared _只读文件被跳过 As String
    Public Shared Property 部分文件无法获取缩略图() As String
        Get
            Return _部分文件无法获取缩略图
        End Get
        Set(ByVal value As String)
            _部分文件无法获取缩略图 = value
        End Set
    End Property
    Private Shared _部分文件无法获取缩略图 As String
    Public Shared Property 请检查该文件切割清单属性因无法通过表达式提取属性值() As String
        Get
            Return _请检查该文件切割清单属性因无法通过表达式提取属性值
        End Get
        Set(ByVal value As String)
            _请检查该文件切割清单属性因无法通过表达式提取属性值 = value
        End Set
    End Property
    Private Shared _请检查该文件切割清单属性因无法通过表达式提取属性值 As String
    Public Shared Property 无焊件可输出() As String
        Get
            Return _无焊件可输出
        End Get
        Set(ByVal value As String)
            _无焊件可输出 = value
        End Set
    End Property
    Private Shared _无焊件可输出 As String
    Public Shared Property 不符合执行条件未执行() As String
        Get
            Return _不符合执行条件未执行
        End Get
        Set(ByVal value As String)
            _不符合执行条件未执行 = value
        End Set
    End Property
    Private Shared _不符合执行条件未执行 As String
    ''' <summary>
    ''' 请勿重复添加相同尺寸 and 必须给参数尺寸命名 are messages only. No dimension list is kept here.
    ''' </summary>
    Public Shared Property 请勿重复添加相同尺寸() As String
        Get
            Return _请勿重复添加相同尺寸
        End Get
        Set(ByVal value As String)
            _请勿重复添加相同尺寸 = value
        End Set
    End Property
    Private Shared _请勿重复添加相同尺寸 As String
    Public Shared Property 必须给参数尺寸命名() As String
        Get
            Return _必须给参数尺寸命名
        End Get
        Set(ByVal value As String)
            _必须给参数尺寸命名 = value
        End Set
    End Property
    Private Shared _必须给参数尺寸命名 As String
    ''' <summary>
    ''' 无代号不可入库 has its own field and is separate from the auto-implemented 缺失代号无法入库 near the top.
    ''' Both must be updated separately.
    ''' </summary>
    Public Shared Property 无代号不可入库() As String
        Get
            Return _无代号不可入库
        End Get
        Set(ByVal value As String)
            _无代号不可入库 = value
        End Set
    End Property
    Private Shared _无代号不可入库 As String
    Public Shared Property 勾选() As String
        Get
            Return _勾选
        End Get
        Set(ByVal value As String)
            _勾选 = value
        End Set
    End Property
    Private Shared _勾选 As String
    ''' <summary>
    ''' 尺寸名, 尺寸值 and 尺寸备注 are captions distinct from Parm尺寸名 and Parm尺寸值. A grid header and a
    ''' parameter label can therefore read differently.
    ''' </summary>
    Public Shared Property 尺寸名() As String
        Get
            Return _尺寸名
        End Get
        Set(ByVal value As String)
            _尺寸名 = value
        End Set
    End Property
    Private Shared _尺寸名 As String
    Public Shared Property 尺寸值() As String
        Get
            Return _尺寸值
        End Get
        Set(ByVal value As String)
            _尺寸值 = value
        End Set
    End Property
    Private Shared _尺寸值 As String
    Public Shared Property 尺寸备注() As String
        Get
            Return _尺寸备注
        End Get
        Set(ByVal value As String)
            _尺寸备注 = value
        End Set
    End Property
    Private Shared _尺寸备注 As String

    ''' <summary>
    ''' 主参 is a label. 请录入完整主参 further down is a separate message that shares the word but not the
    ''' value.
    ''' </summary>
    Public Shared Property 主参() As String
        Get
            Return _主参
        End Get
        Set(ByVal value As String)
            _主参 = value
        End Set
    End Property
    Private Shared _主参 As String
    ''' <summary>
    ''' 缩略图 is one of several thumbnail-related values, along with Parm缩略图, 备份表字段_缩略图 and 缩略图并未删除.
    ''' Each is stored on its own.
    ''' </summary>
    Public Shared Property 缩略图() As String
        Get
            Return _缩略图
        End Get
        Set(ByVal value As String)
            _缩略图 = value
        End Set
    End Property
    Private Shared _缩略图 As String
    Public Shared Property 图片路径() As String
        Get
            Return _图片路径
        End Get
        Set(ByVal value As String)
            _图片路径 = value
        End Set
    End Property
    Private Shared _图片路径 As String
    ''' <summary>
    ''' 仅允许数字 is text only. No input is parsed as a number in this class.
    ''' </summary>
    Public Shared Property 仅允许数字() As String
        Get
            Return _仅允许数字
        End Get
        Set(ByVal value As String)
            _仅允许数字 = value
        End Set
    End Property
    Private Shared _仅允许数字 As String
    Public Shared Property 请检查邮件已输入的激活码长度不够() As String
        Get
            Return _请检查邮件已输入的激活码长度不够
        End Get
        Set(ByVal value As String)
            _请检查邮件已输入的激活码长度不够 = value
        End Set
    End Property
    Private Shared _请检查邮件已输入的激活码长度不够 As String
    Public Shared Property 配置文件保存成功请重启软件() As String
        Get
            Return _配置文件保存成功请重启软件
        End Get
        Set(ByVal value As String)
            _配置文件保存成功请重启软件 = value
        End Set
    End Property
    Private Shared _配置文件保存成功请重启软件 As String
    Public Shared Property 如对顶级装配运行请取消选中() As String
        Get
            Return _如对顶级装配运行请取消选中
        End Get
        Set(ByVal value As String)
            _如对顶级装配运行请取消选中 = value
        End Set
    End Property
    Private Shared _如对顶级装配运行请取消选中 As String
    Public Shared Property 应注意检查数量等属性() As String
        Get
            Return _应注意检查数量等属性
        End Get
        Set(ByVal value As String)
            _应注意检查数量等属性 = value
        End Set
    End Property
    Private Shared _应注意检查数量等属性 As String
    ''' <summary>
    ''' 代号属性将根据预设批量赋予 is only a notice. No code property is assigned from this class.
    ''' </summary>
    Public Shared Property 代号属性将根据预设批量赋予() As String
        Get
            Return _代号属性将根据预设批量赋予
        End Get
        Set(ByVal value As String)
            _代号属性将根据预设批量赋予 = value
        End Set
    End Property
    Private Shared _代号属性将根据预设批量赋予 As String
    Public Shared Property Prod刷新警告() As String
        Get
            Return _Prod刷新警告
        End Get
        Set(ByVal value As String)
            _Prod刷新警告 = value
        End Set
    End Property
    Private Shared _Prod刷新警告 As String
    Public Shared Property 请选择切割清单项目对应文件名() As String
        Get
            Return _请选择切割清单项目对应文件名
        End Get
        Set(ByVal value As String)
            _请选择切割清单项目对应文件名 = value
        End Set
    End Property
    Private Shared _请选择切割清单项目对应文件名 As String
    ''' <summary>
    ''' 切割清单项目名同名图纸不存在 and 切割清单项目名同名图纸不存在提示 are two properties with two fields. The 提示 suffix does
    ''' not derive one from the other.
    ''' </summary>
    Public Shared Property 切割清单项目名同名图纸不存在() As String
        Get
            Return _切割清单项目名同名图纸不存在
        End Get
        Set(ByVal value As String)
            _切割清单项目名同名图纸不存在 = value
        End Set
    End Property
    Private Shared _切割清单项目名同名图纸不存在 As String
    Public Shared Property 切割清单项目名同名图纸不存在提示() As String
        Get
            Return _切割清单项目名同名图纸不存在提示
        End Get
        Set(ByVal value As String)
            _切割清单项目名同名图纸不存在提示 = value
        End Set
    End Property
    Private Shared _切割清单项目名同名图纸不存在提示 As String
    Public Shared Property 工程图不存在提示() As String
        Get
            Return _工程图不存在提示
        End Get
        Set(ByVal value As String)
            _工程图不存在提示 = value
        End Set
    End Property
    Private Shared _工程图不存在提示 As String
    Public Shared Property 部件不存在提示() As String
        Get
            Return _部件不存在提示
        End Get
        Set(ByVal value As String)
            _部件不存在提示 = value
        End Set
    End Property
    Private Shared _部件不存在提示 As String
    ''' <summary>
    ''' The three 导入失败提示 values are separate and each has its own constructor line. Rewording one
    ''' import failure leaves the other two unchanged.
    ''' </summary>
    Public Shared Property 单机激活许可导入失败提示() As String
        Get
            Return _单机激活许可导入失败提示
        End Get
        Set(ByVal value As String)
            _单机激活许可导入失败提示 = value
        End Set
    End Property
    Private Shared _单机激活许可导入失败提示 As String
    Public Shared Property 用户信息导入失败提示() As String
        Get
            Return _用户信息导入失败提示
        End Get
        Set(ByVal value As String)
            _用户信息导入失败提示 = value
        End Set
    End Property
    Private Shared _用户信息导入失败提示 As String
    Public Shared Property 用户机器码ID导入失败提示() As String
        Get
            Return _用户机器码ID导入失败提示
        End Get
        Set(ByVal value As String)
            _用户机器码ID导入失败提示 = value
        End Set
    End Property
    Private Shared _用户机器码ID导入失败提示 As String
    ''' <summary>
    ''' 许可证明文件内容行0 through 行2 are three values numbered from 0. Nothing here writes them to a file
    ''' or joins them.
    ''' </summary>
    Public Shared Property 许可证明文件内容行0() As String
        Get
            Return _许可证明文件内容行0
        End Get
        Set(ByVal value As String)
            _许可证明文件内容行0 = value
        End Set
    End Property
    Private Shared _许可证明文件内容行0 As String
    Public Shared Property 许可证明文件内容行1() As String
        Get
            Return _许可证明文件内容行1
        End Get
        Set(ByVal value As String)
            _许可证明文件内容行1 = value
        End Set
    End Property
    Private Shared _许可证明文件内容行1 As String
    Public Shared Property 许可证明文件内容行2() As String
        Get
            Return _许可证明文件内容行2
        End Get
        Set(ByVal value As String)
            _许可证明文件内容行2 = value
        End Set
    End Property
    Private Shared _许可证明文件内容行2 As String
    Public Shared Property 机器码获取存在问题() As String
        Get
            Return _机器码获取存在问题
        End Get
        Set(ByVal value As String)
            _机器码获取存在问题 = value
        End Set
    End Property
    Private Shared _机器码获取存在问题 As String
    ''' <summary>
    ''' 统计表 and 属性调整表 are two captions with separate fields. Nothing in this class links them.
    ''' </summary>
    Public Shared Property 统计表() As String
        Get
            Return _统计表
        End Get
        Set(ByVal value As String)
            _统计表 = value
        End Set
    End Property
    Private Shared _统计表 As String
    Public Shared Property 属性调整表() As String
        Get
            Return _属性调整表
        End Get
        Set(ByVal value As String)
            _属性调整表 = value
        End Set
    End Property
    Private Shared _属性调整表 As String
    Public Shared Property 无切割清单可统计() As String
        Get
            Return _无切割清单可统计
        End Get
        Set(ByVal value As String)
            _无切割清单可统计 = value
        End Set
    End Property
    Private Shared _无切割清单可统计 As String
    Public Shared Property 请先完成切割清单格式化() As String
        Get
            Return _请先完成切割清单格式化
        End Get
        Set(ByVal value As String)
            _请先完成切割清单格式化 = value
        End Set
    End Property
    Private Shared _请先完成切割清单格式化 As String
    Public Shared Property 属性集群() As String
        Get
            Return _属性集群
        End Get
        Set(ByVal value As String)
            _属性集群 = value
        End Set
    End Property
    Private Shared _属性集群 As String
    Public Shared Property 正确的低版本部件引用使用提示() As String
        Get
            Return _正确的低版本部件引用使用提示
        End Get
        Set(ByVal value As String)
            _正确的低版本部件引用使用提示 = value
        End Set
    End Property
    Private Shared _正确的低版本部件引用使用提示 As String
    ''' <summary>
    ''' 没有待修复黄色标记部件 is a message only. No part is marked here.
    ''' </summary>
    Public Shared Property 没有待修复黄色标记部件() As String
        Get
            Return _没有待修复黄色标记部件
        End Get
        Set(ByVal value As String)
            _没有待修复黄色标记部件 = value
        End Set
    End Property
    Private Shared _没有待修复黄色标记部件 As String

    ''' <summary>
    ''' 备份部件将全部设置为只读知悉 and 应知悉当前设定为组队模式 are notices. This class changes no file attribute and tracks
    ''' no mode.
    ''' </summary>
    Public Shared Property 备份部件将全部设置为只读知悉() As String
        Get
            Return _备份部件将全部设置为只读知悉
        End Get
        Set(ByVal value As String)
            _备份部件将全部设置为只读知悉 = value
        End Set
    End Property
    Private Shared _备份部件将全部设置为只读知悉 As String
    Public Shared Property 应知悉当前设定为组队模式() As String
        Get
            Return _应知悉当前设定为组队模式
        End Get
        Set(ByVal value As String)
            _应知悉当前设定为组队模式 = value
        End Set
    End Property
    Private Shared _应知悉当前设定为组队模式 As String
    Public Shared Property 发现Prod中存在上述旧版文件是否覆盖() As String
        Get
            Return _发现Prod中存在上述旧版文件是否覆盖
        End Get
        Set(ByVal value As String)
            _发现Prod中存在上述旧版文件是否覆盖 = value
        End Set
    End Property
    Private Shared _发现Prod中存在上述旧版文件是否覆盖 As String
    Public Shared Property 是否删除根目录输出文件() As String
        Get
            Return _是否删除根目录输出文件
        End Get
        Set(ByVal value As String)
            _是否删除根目录输出文件 = value
        End Set
    End Property
    Private Shared _是否删除根目录输出文件 As String
    Public Shared Property 请仅使用本命令导出模板() As String
        Get
            Return _请仅使用本命令导出模板
        End Get
        Set(ByVal value As String)
            _请仅使用本命令导出模板 = value
        End Set
    End Property
    Private Shared _请仅使用本命令导出模板 As String
    ''' <summary>
    ''' 选型加速Excel模板 and 紧固件Excel模板 are values with their own fields. 选型加速 and 紧固件, declared
    ''' elsewhere, are separate properties.
    ''' </summary>
    Public Shared Property 选型加速Excel模板() As String
        Get
            Return _选型加速Excel模板
        End Get
        Set(ByVal value As String)
            _选型加速Excel模板 = value
        End Set
    End Property
    Private Shared _选型加速Excel模板 As String
    Public Shared Property 紧固件Excel模板() As String
        Get
            Return _紧固件Excel模板
        End Get
        Set(ByVal value As String)
            _紧固件Excel模板 = value
        End Set
    End Property
    Private Shared _紧固件Excel模板 As String
    ''' <summary>
    ''' 输入有误请重新输入 and 请输入下单邮件地址 are the last of the explicitly written properties. From here on, the
    ''' declarations return to the auto-implemented form.
    ''' </summary>
    Public Shared Property 输入有误请重新输入() As String
        Get
            Return _输入有误请重新输入
        End Get
        Set(ByVal value As String)
            _输入有误请重新输入 = value
        End Set
    End Property
    Private Shared _输入有误请重新输入 As String
    Public Shared Property 请输入下单邮件地址() As String
        Get
            Return _请输入下单邮件地址
        End Get
        Set(ByVal value As String)
            _请输入下单邮件地址 = value
        End Set
    End Property
    Private Shared _请输入下单邮件地址 As String
    ''' <summary>
    ''' Like every member here, 默认配置名 is empty only if assigned as empty; otherwise it is Nothing,
    ''' and the two behave differently under String.Equals and member calls.
    ''' </summary>
    ''' <summary>
    ''' Every member is Shared, so each text has one value per application domain, and assigning it
    ''' changes what every form and message reads from then on.
    ''' </summary>
    Public Shared Property 默认配置名 As String
    ''' <summary>
    ''' 文件区分 is separate from Prod表字段_文件区分, 请检查文件区分格式, 存在文件区分避让 and 文件区分的输入要求. Each of these has its
    ''' own constructor line.
    ''' </summary>
    Public Shared Property 文件区分 As String
    Public Shared Property 版本 As String
    ''' <summary>
    ''' 配置 is one of several configuration labels, along with 表字段_配置, Parm配置, 参数化系统Dgv列头_配置 and 的配置.
    ''' Five separate values, none derived from another.
    ''' </summary>
    Public Shared Property 配置 As String
    Public Shared Property 表面积 As String
    Public Shared Property 创建时间 As String
    Public Shared Property 最终保存 As String
    Public Shared Property 设计者 As String
    Public Shared Property 制图者 As String
        '设计者和制图者对SW而言其实都是Designer的一部分
    Public Shared Property 公司 As String
    Public Shared Property 网站 As String
    Public Shared Property 素材 As String
    Public Shared Property 工艺 As String
    Public Shared Property 喷涂 As String
    Public Shared Property 设变幅度 As String
    Public Shared Property 项目名 As String
    ''' <summary>
    ''' 物料号, 外购, 来源, 购入价 and the neighbouring labels are independent. 来源 is also separate from
    ''' Prod表字段_来源.
    ''' </summary>
    Public Shared Property 物料号 As String
    Public Shared Property 外购 As String
    Public Shared Property 来源 As String
    Public Shared Property 购入价 As String
    Public Shared Property 型号 As String
    Public Shared Property 包装 As String
    Public Shared Property 部件分类 As String
    Public Shared Property 代号 As String
    Public Shared Property 名称 As String
    Public Shared Property 绘图日期 As String
    Public Shared Property 制式 As String
    Public Shared Property 修订 As String
    Public Shared Property 公制 As String
    Public Shared Property 密度 As String
    Public Shared Property 体积 As String
    ''' <summary>
    ''' 文件名 is distinct from ProdTool_文件名, Prod表字段_文件名 and 请输入文件名, so a label change applies only to
    ''' this property.
    ''' </summary>
    Public Shared Property 文件名 As String
    Public Shared Property 文件夹名 As String
    Public Shared Property 数量 As String


    '统计和格式调整
    Public Shared Property 评估值_更名用 As String

    '--------智能更名的后续
    Public Shared Property 文件名的中文字符_添加用 As String
    ''' <summary>
    ''' 切割清单项目名 and dgvcutlist字段_切割清单项目名 are separate. The grid caption can differ from this label.
    ''' </summary>
    Public Shared Property 切割清单项目名 As String

    Public Shared Property 请选择有效行后重新执行 As String
    Public Shared Property 系统属性不可删除 As String
    Public Shared Property 边界框长度 As String
    Public Shared Property 边界框宽度 As String
    ''' <summary>
    ''' 钣金厚度 and 钣金厚, declared below, are two separate labels. Changing one does not change the
    ''' other.
    ''' </summary>
    Public Shared Property 钣金厚度 As String
    Public Shared Property 边界框区域 As String
    Public Shared Property 边界框区域空白 As String
    Public Shared Property 切割长度外部 As String
    Public Shared Property 切割长度内部 As String
    Public Shared Property 切除 As String
    Public Shared Property 折弯 As String
    Public Shared Property 折弯系数 As String
    Public Shared Property 材料 As String
    ''' <summary>
    ''' 质量, 总质量, 小计质量 and Prod表字段_质量 are four independent values. Nothing here computes a mass or
    ''' sums anything.
    ''' </summary>
    Public Shared Property 质量 As String
    Public Shared Property 长度 As String
    Public Shared Property 总质量 As String
    Public Shared Property 小计质量 As String
    Public Shared Property 小计长度 As String
    Public Shared Property 总长 As String
    Public Shared Property 同项目名 As String
    Public Shared Property 切割清单项目对应文件名 As String
    Public Shared Property 零件数量 As String
    Public Shared Property 同名切割清单项目总数 As String

    ''' <summary>
    ''' 说明 is a single property. The 说明 suffix in names such as 部件系统说明 has no link to it.
    ''' </summary>
    Public Shared Property 说明 As String

    Public Shared Property 折弯半径 As String
    Public Shared Property 表面处理 As String
    ''' <summary>
    ''' Cost总成本 and 成本 below are separate labels. Nothing in this class holds or computes a cost.
    ''' </summary>
    Public Shared Property Cost总成本 As String
    Public Shared Property 切割清单注解 As String
    Public Shared Property 材质未指定 As String
    Public Shared Property 按加工 As String
    Public Shared Property 按焊接 As String
    Public Shared Property 成本 As String
    Public Shared Property 焊件数量 As String
    Public Shared Property 下料长 As String
    Public Shared Property 下料宽 As String
    Public Shared Property 钣金厚 As String
    Public Shared Property 下料面积 As String
    Public Shared Property 实面积 As String
    Public Shared Property 外切长 As String
    Public Shared Property 内切长 As String
    Public Shared Property 内切数 As String
    Public Shared Property 折弯数 As String
    Public Shared Property 当前文件为装配类型提示 As String

    Public Shared Property 当前文件为零件类型提示 As String
    ''' <summary>
    ''' The 仅支持 family from 仅支持装配与零件 to 仅支持零件 holds one message per document-type combination. Each
    ''' is independent, so a combination not listed has no text here.
    ''' </summary>
    Public Shared Property 仅支持装配与零件 As String
    Public Shared Property 仅支持零件与工程图 As String
    Public Shared Property 仅支持装配 As String
    Public Shared Property 仅支持工程图 As String
    Public Shared Property 仅支持装配与工程图 As String
    Public Shared Property 仅支持TDO创建三视图多实体输出的工程图中的实体图纸 As String
    Public Shared Property 仅支持零件 As String
    Public Shared Property 该路径不存在 As String
    Public Shared Property 属性名 As String
    Public Shared Property 新名称 As String
    Public Shared Property 属性值 As String
    Public Shared Property 请输入属性名 As String
    Public Shared Property 属性名与新名均须输入 As String
    Public Shared Property SW2015及以后版本才有Treehouse As String
    Public Shared Property SWTDO不支持SW2016以下版本 As String
    Public Shared Property 路径必选 As String
    Public Shared Property 是否包含下级路径为必选 As String
    Public Shared Property 请选择导出类型 As String
    ''' <summary>
    ''' 工作区部件序号项目序号已锁定 and 未锁定请使用系统初始化 are paired by meaning only. This class tracks no lock state.
    ''' </summary>
    Public Shared Property 工作区部件序号项目序号已锁定 As String
    Public Shared Property 未锁定请使用系统初始化 As String
    Public Shared Property 请使用智能更名或取号系统更名 As String
    Public Shared Property 格式合法 As String
    Public Shared Property 请选择待编辑的项目打包或另存 As String
    Public Shared Property 当前项目路径是 As String
    Public Shared Property 点此可将部件打包至 As String
    ''' <summary>
    ''' SWTDO is a property in its own right and is separate from SWTDO初始化, SWTDO企业版 and SWTDO数据库网络,
    ''' even though the other names begin with it.
    ''' </summary>
    Public Shared Property SWTDO As String
    Public Shared Property 初始化步骤 As String
    Public Shared Property 模板文件有缺失 As String
    Public Shared Property 请检查以下文件是否丢失 As String
    Public Shared Property 模板文件完整 As String
    Public Shared Property 检测数据库 As String
    Public Shared Property 修复完成 As String
    Public Shared Property 提示已处于工作区 As String
    Public Shared Property 检测数据库提示 As String
    ''' <summary>
    ''' The values starting with 件 read like text that follows a count. As with 移动了, the number is
    ''' joined by the reader.
    ''' </summary>
    Public Shared Property 件虚拟部件不受支持 As String
    Public Shared Property 件压缩或轻量化部件不受支持 As String
    Public Shared Property 件Toolbox不受支持 As String
    Public Shared Property 件非sw文件不受支持 As String
    ''' <summary>
    ''' 星等轴测 and 星前视 are plain text values. Nothing here creates or selects a view.
    ''' </summary>
    Public Shared Property 星等轴测 As String
    Public Shared Property 星前视 As String
    Public Shared Property 清单名称务必请添加 As String
    Public Shared Property 要求代号属性唯一 As String
    Public Shared Property 要求文件名具有代号 As String
    Public Shared Property 要求部件要在工作区 As String
    ''' <summary>
    ''' 更新了, 条Prod生产清单数据 and 条Part部件数据 read like fragments around counts. Each is stored separately,
    ''' and no count is inserted here.
    ''' </summary>
    Public Shared Property 更新了 As String
    Public Shared Property 条Prod生产清单数据 As String
    Public Shared Property 条Part部件数据 As String
    Public Shared Property 提示没有项目目录没有Prod As String
    Public Shared Property SW类型文件不可添加 As String
    ''' <summary>
    ''' 代号不可为空 is a message only. No value is checked for emptiness in this class.
    ''' </summary>
    Public Shared Property 代号不可为空 As String
    Public Shared Property 部件标签 As String
    Public Shared Property 请输入标签名称 As String
    Public Shared Property 标签已存在 As String
    Public Shared Property 标签未输入或不存在 As String
    Public Shared Property 请输入变更说明 As String
    ''' <summary>
    ''' 不可使用以下符号 holds only the message text. No list of forbidden symbols is stored here, so it
    ''' must come from whatever shows the message.
    ''' </summary>
    Public Shared Property 不可使用以下符号 As String
    Public Shared Property 请添加文件再执行 As String
    ''' <summary>
    ''' 请选择执行命令
    ''' </summary>
    Public Shared Property 请选择执行命令 As String
    ''' <summary>
    ''' 请选择路径
    ''' </summary>
    Public Shared Property 请选择路径 As String
    ''' <summary>
    ''' 不支持该方法
    ''' </summary>
    Public Shared Property 不支持该方法 As String
    ''' <summary>
    ''' 请输入名称
    ''' </summary>
    Public Shared Property 请输入名称 As String
    ''' <summary>
    ''' 请先选择工具
    ''' </summary>
    Public Shared Property 请先选择工具 As String
    ''' <summary>
    ''' 请检查工具路径是否存在
    ''' </summary>
    Public Shared Property 请检查工具路径是否存在 As String
    ''' <summary>
    ''' 应用对象必须
    ''' </summary>
    Public Shared Property 应用对象必须 As String
    ''' <summary>
    ''' 请选择类型
    ''' </summary>
    Public Shared Property 请选择类型 As String
    ''' <summary>
    ''' 仅记录不上传
    ''' </summary>
    Public Shared Property 仅记录不上传 As String
    ''' <summary>
    ''' 文件已复制到
    ''' </summary>
    Public Shared Property 文件已复制到 As String
    ''' <summary>
    ''' 可路径批处理的宏命令
    ''' </summary>
    Public Shared Property 可路径批处理的宏命令 As String
    ''' <summary>
    ''' 不可路径批处理的宏
    ''' </summary>
    Public Shared Property 不可路径批处理的宏 As String
    ''' <summary>
    ''' 指定宏文件不存在
    ''' </summary>
    Public Shared Property 指定宏文件不存在 As String
    ''' <summary>
    ''' 宏运行说明行1
    ''' </summary>
    Public Shared Property 宏运行说明行1 As String
    ''' <summary>
    ''' 宏运行说明行2
    ''' </summary>
    Public Shared Property 宏运行说明行2 As String
    ''' <summary>
    ''' 宏运行说明行3
    ''' </summary>
    Public Shared Property 宏运行说明行3 As String
    ''' <summary>
    ''' 宏运行说明行4
    ''' </summary>
    Public Shared Property 宏运行说明行4 As String
    ''' <summary>
    ''' 宏运行说明行5
    ''' </summary>
    Public Shared Property 宏运行说明行5 As String
    ''' <summary>
    ''' 本程序无反病毒防护功能⚠
    ''' </summary>
    Public Shared Property 本程序无反病毒防护功能 As String
    ''' <summary>
    ''' 警告
    ''' </summary>
    Public Shared Property 警告 As String
    ''' <summary>
    ''' 请在SW中完成文件部署
    ''' </summary>
    Public Shared Property 请在SW中完成文件部署 As String
    ''' <summary>
    ''' 执行路径不存在
    ''' </summary>
    Public Shared Property 执行路径不存在 As String
    ''' <summary>
    ''' 路径批处理完成提示
    ''' </summary>
    Public Shared Property 路径批处理完成 As String
    ''' <summary>
    ''' 零件图，主要用于配置ThreeView视图时的文字
    ''' </summary>
    Public Shared Property 零件图 As String
    ''' <summary>
    ''' 装配图，主要用于配置ThreeView视图时的文字
    ''' </summary>
    Public Shared Property 装配图 As String
    ''' <summary>
    ''' 工程图，主要用于配置ThreeView视图时的文字
    ''' </summary>
    Public Shared Property 工程图 As String
    ''' <summary>
    ''' 零件和装配，主要用于配置ThreeView视图时的文字
    ''' </summary>
    Public Shared Property 零件和装配 As String
    ''' <summary>
    ''' 请先输入网址名称
    ''' </summary>
    Public Shared Property 请先输入网址名称 As String
    ''' <summary>
    ''' 请输入网址如
    ''' </summary>
    Public Shared Property 请输入网址如 As String
    ''' <summary>
    ''' 关键字务必请输入
    ''' </summary>
    Public Shared Property 关键字务必请输入 As String
    ''' <summary>
    ''' 未找到该文件或记录
    ''' </summary>
    Public Shared Property 未找到该文件或记录 As String

    ''' <summary>
    ''' Prod系统的文件导出工具要求文件夹提示
    ''' </summary>
    Public Shared Property Prod系统的文件导出工具要求文件夹提示 As String
    ''' <summary>
    ''' 请选择孔面
    ''' </summary>
    Public Shared Property 请选择孔面 As String
    ''' <summary>
    ''' 请选择钣金零件的面
    ''' </summary>
    Public Shared Property 请选择钣金零件的面 As String
    ''' <summary>
    ''' 请先启动SW
    ''' </summary>
    Public Shared Property 请先启动SW As String
    ''' <summary>
    ''' 请先启动SW并打开零件或装配
    ''' </summary>
    Public Shared Property 请先启动SW并打开零件或装配 As String
    ''' <summary>
    ''' SW仅支持装配另存装配
    ''' </summary>
    Public Shared Property SW仅支持装配另存装配 As String
    ''' <summary>
    ''' 本命令仅支持零件或装配另存
    ''' </summary>
    Public Shared Property 本命令仅支持零件或装配另存 As String
    ''' <summary>
    ''' 升版仅添加版本属性其他属性将保持原值
    ''' </summary>
    Public Shared Property 升版仅添加版本属性其他属性将保持原值 As String
    ''' <summary>
    ''' 仅标准格式文件支持升版更名
    ''' </summary>
    Public Shared Property 仅标准格式文件支持升版更名 As String
    ''' <summary>
    ''' 升级版本文件名将不被修改应知悉
    ''' </summary>
    Public Shared Property 升级版本文件名将不被修改应知悉 As String
    ''' <summary>
    ''' 请输入文件名
    ''' </summary>
    Public Shared Property 请输入文件名 As String
    ''' <summary>
    ''' 仅支持单选
    ''' </summary>
    Public Shared Property 仅支持单选 As String
    ''' <summary>
    ''' 是要对当前装配运行吗
    ''' </summary>
    Public Shared Property 是要对当前装配运行吗 As String
    ''' <summary>
    ''' 文件区分的输入要求
    ''' </summary>
    Public Shared Property 文件区分的输入要求 As String

    '---------文件区分
    ''' <summary>
    ''' 成品
    ''' </summary>
    Public Shared Property 成品 As String
    ''' <summary>
    ''' Together with 成品, the 文件区分 group is a run of unrelated properties. Nothing here lists them
    ''' as a set, fixes their order or prevents two of them from holding the same text.
    ''' </summary>
    ''' <summary>
    ''' 组件
    ''' </summary>
    Public Shared Property 组件 As String
    ''' <summary>
    ''' 采购
    ''' </summary>
    Public Shared Property 采购 As String
    ''' <summary>
    ''' 钣金
    ''' </summary>
    Public Shared Property 钣金 As String
    ''' <summary>
    ''' 加工
    ''' </summary>
    Public Shared Property 加工 As String
    ''' <summary>
    ''' 焊接
    ''' </summary>
    Public Shared Property 焊接 As String
    ''' <summary>
    ''' 注塑
    ''' </summary>
    Public Shared Property 注塑 As String
    ''' <summary>
    ''' 压铸
    ''' </summary>
    Public Shared Property 压铸 As String
    ''' <summary>
    ''' 打印
    ''' </summary>
    Public Shared Property 打印 As String
    ''' <summary>
    ''' 示意
    ''' </summary>
    Public Shared Property 示意 As String
    ''' <summary>
    ''' 通用
    ''' </summary>
    Public Shared Property 通用 As String
    ''' <summary>
    ''' 电气
    ''' </summary>
    Public Shared Property 电气 As String
    ''' <summary>
    ''' 气路
    ''' </summary>
    Public Shared Property 气路 As String
    ''' <summary>
    ''' 共享
    ''' </summary>
    Public Shared Property 共享 As String
    ''' <summary>
    ''' 仿真
    ''' </summary>
    Public Shared Property 仿真 As String
    '-----对序与不对序
    ''' <summary>
    ''' 必须包括部件序号
    ''' </summary>
    Public Shared Property 必须包括部件序号 As String


    ''' <summary>
    ''' 紧固件
    ''' </summary>
    Public Shared Property 紧固件 As String
    ''' <summary>
    ''' 通过
    ''' </summary>
    Public Shared Property 通过 As String
    ''' <summary>
    ''' 不过
    ''' </summary>
    Public Shared Property 不过 As String
    ''' <summary>
    ''' 获取尺寸参数失败
    ''' </summary>
    Public Shared Property 获取尺寸参数失败 As String
    ''' <summary>
    ''' 件部件选中失败
    ''' </summary>
    Public Shared Property 件部件选中失败 As String
    ''' <summary>
    ''' 重复添加的部件被跳过
    ''' </summary>
    Public Shared Property 重复添加的部件被跳过 As String
    ''' <summary>
    ''' 请录入完整主参
    ''' </summary>
    Public Shared Property 请录入完整主参 As String
    ''' <summary>
    ''' 网络账户权限与当前TDO软件版本不匹配
    ''' </summary>
    Public Shared Property 网络账户权限与当前TDO软件版本不匹配 As String

    ''' <summary>
    ''' 还未配置网络请完成数据库网络后再次尝试
    ''' </summary>
    Public Shared Property 还未配置网络请完成数据库网络后再次尝试 As String
    ''' <summary>
    ''' 未选中单元格
    ''' </summary>
    Public Shared Property 未选中单元格 As String
    ''' <summary>
    ''' 存在重复的
    ''' </summary>
    Public Shared Property 存在重复的 As String
    ''' <summary>
    ''' 应先执行前一步校验
    ''' </summary>
    Public Shared Property 应先执行前一步校验 As String
    ''' <summary>
    ''' 禁止修改SW系统专属名词
    ''' </summary>
    Public Shared Property 禁止修改SW系统专属名词 As String
    ''' <summary>
    ''' 请先配置网络
    ''' </summary>
    Public Shared Property 请先配置网络 As String
    ''' <summary>
    ''' 方程尺寸所在部件不存在或被压缩无法校验
    ''' </summary>
    Public Shared Property 方程尺寸所在部件不存在或被压缩无法校验 As String
    ''' <summary>
    ''' 不存在该部件
    ''' </summary>
    Public Shared Property 不存在该部件 As String
    ''' <summary>
    ''' 压缩实例中被警告部件已存在于参数部件表必须移除
    ''' </summary>
    Public Shared Property 压缩实例中被警告部件已存在于参数部件表必须移除 As String
    ''' <summary>
    ''' 运算完成
    ''' </summary>
    Public Shared Property 运算完成 As String
    ''' <summary>
    ''' 未经运算
    ''' </summary>
    Public Shared Property 未经运算 As String
    ''' <summary>
    ''' 应用
    ''' </summary>
    Public Shared Property 应用 As String
    ''' <summary>
    ''' 运算
    ''' </summary>
    Public Shared Property 运算 As String
    ''' <summary>
    ''' 请输入管理密码
    ''' </summary>
    Public Shared Property 请输入管理密码 As String
    ''' <summary>
    ''' 密码
    ''' </summary>
    Public Shared Property 密码 As String
    ''' <summary>
    ''' 请再次输入密码
    ''' </summary>
    Public Shared Property 请再次输入密码 As String
    ''' <summary>
    ''' Excel中无内容或与本装配并不配对
    ''' </summary>
    Public Shared Property Excel中无内容或与本装配并不配对 As String
    ''' <summary>
    ''' 没有已参数化部件
    ''' </summary>
    Public Shared Property 没有已参数化部件 As String
    ''' <summary>
    ''' The 参数化系统Dgv列头_ values are column header texts kept apart from Parm配置, Parm多配置实例 and
    ''' Parm顶级路径. Changing a header does not change the matching Parm value.
    ''' </summary>
    ''' <summary>
    ''' 参数化系统Dgv列头_配置
    ''' </summary>
    Public Shared Property 参数化系统Dgv列头_配置 As String
    ''' <summary>
    ''' 参数化系统Dgv列头_多配置实例
    ''' </summary>
    Public Shared Property 参数化系统Dgv列头_多配置实例 As String
    ''' <summary>
    ''' 参数化系统Dgv列头_顶级路径
    ''' </summary>
    Public Shared Property 参数化系统Dgv列头_顶级路径 As String
    ''' <summary>
    ''' 输入1为压缩输入0为解压 
    ''' </summary>
    Public Shared Property 输入1为压缩输入0为解压 As String
    ''' <summary>
    ''' 输入不一致请重新输入
    ''' </summary>
    Public Shared Property 输入不一致请重新输入 As String
    ''' <summary>
    ''' 根类目文件夹名
    ''' </summary>
    Public Shared Property 根类目文件夹名 As String
    ''' <summary>
    ''' The URL properties are stored as String, not Uri, so no scheme or format is checked on
    ''' assignment. Passing a malformed value to the Uri constructor throws UriFormatException, and
    ''' passing Nothing throws ArgumentNullException.
    ''' </summary>
    ''' <summary>
    ''' 数学表达式URL网址，存放着常用的函数使用
    ''' </summary>
    Public Shared Property 数学表达式URL As String
    ''' <summary>
    '''  在线视频URL网站，存放软件操作视频
    ''' </summary>
    Public Shared Property 在线视频URL As String
    ''' <summary>
    '''  在线文档URL网站，存放软件操作文档
    ''' </summary>
    Public Shared Property 在线文档URL As String
    ''' <summary>
    '''  更新说明URL网站，存放软件更新说明
    ''' </summary>
    Public Shared Property 更新说明URL As String
    ''' <summary>
    '''  数模商城URL网址，存放软件使用套件下载
    ''' </summary>
    Public Shared Property 数模商城URL As String
    ''' <summary>
    '''  外挂市场URL，软件工具安装路径，存放所有的外挂软件
    ''' </summary>
    Public Shared Property 外挂市场URL As String
    ''' <summary>
    '''  外挂系统在线文档URL网站
    ''' </summary>
    Public Shared Property 外挂系统在线文档URL As String
    ''' <summary>
    '''   版本对比URL网站，存放软件的全部版本号
    ''' </summary>
    Public Shared Property 版本对比URL As String
    ''' <summary>
    '''   组队取号URL网址，存放组队来的文档文件
    ''' </summary>
    Public Shared Property 组队取号URL As String
    ''' <summary>
    '''   取号在线文档URL网址，存放TDO软件使用取号的文档
    ''' </summary>
    Public Shared Property 取号在线文档URL As String
    ''' <summary>
    '''   安装升级注意事项在线文档URL网址，存放TDO软件使用安装升级注意事项的文档
    ''' </summary>
    Public Shared Property 安装升级注意事项在线文档URL As String
    ''' <summary>
    '''   数据后台在线文档URL网址，存放TDO软件使用数据后台的文档
    ''' </summary>
    Public Shared Property 数据后台在线文档URL As String
    ''' <summary>
    '''   初始化操作在线文档URL网址
    ''' </summary>
    Public Shared Property 初始化操作在线文档URL As String
    ''' <summary>
    '''   机械锁不可修改在线文档URL网址
    ''' </summary>
    Public Shared Property 机械锁不可修改在线文档URL As String
    ''' <summary>
    '''   属性管理器在线文档URL网址，存放TDO属性管理器的使用文档
    ''' </summary>
    Public Shared Property 属性管理器在线文档URL As String
    ''' <summary>
    '''   环境自检在线文档URL网址
    ''' </summary>
    Public Shared Property 环境自检在线文档URL As String
    ''' <summary>
    '''   其他在线文档URL网址
    ''' </summary>
    Public Shared Property 其他在线文档URL As String
    ''' <summary>
    '''   备份系统在线文档URL网址
    ''' </summary>
    Public Shared Property 备份系统在线文档URL As String
    ''' <summary>
    '''   零部件系统在线文档URL网址，存放TDO零部件系统的使用文档
    ''' </summary>
    Public Shared Property 部件系统在线文档URL As String
    ''' <summary>
    '''  Prod在线文档URL网址
    ''' </summary>
    Public Shared Property Prod在线文档URL As String
    ''' <summary>
    '''   路径批处理在线文档URL网址，存放TDO路径批处理的使用文档
    ''' </summary>
    Public Shared Property 路径批处理在线文档URL As String

    ''' <summary>
    ''' The purchase, download and service links follow the same rule. An empty value is kept as an
    ''' empty string and is not replaced by any default here.
    ''' </summary>
    ''' <summary>
    '''   购买网址，用于方案购买
    ''' </summary>
    Public Shared Property 购买URL As String
    ''' <summary>
    '''   升级下载网址1，用于方案更新下载
    ''' </summary>
    Public Shared Property 升级下载TDO1URL As String
    ''' <summary>
    '''   升级下载网站2，用于方案更新下载
    ''' </summary>
    Public Shared Property 升级下载TDO2URL As String
    ''' <summary>
    '''   升级下载网站3，用于方案更新下载
    ''' </summary>
    Public Shared Property 升级下载TDO3URL As String
    ''' <summary>
    '''   建议网址，用于反馈建议
    ''' </summary>
    Public Shared Property 建议URL As String
    ''' <summary>
    '''   拓展包网址，用于功能拓展包
    ''' </summary>
    Public Shared Property 拓展包URL As String
    ''' <summary>
    '''   什么叫单机激活网址，用于软件激活
    ''' </summary>
    Public Shared Property 什么叫单机激活URL As String

    ''' <summary>
    '''   公告网址，用于软件运行公告
    ''' </summary>
    Public Shared Property 公告URL As String
    ''' <summary>
    '''   AI翻译器KimiURL，用于软件运行关键字翻译
    ''' </summary>
    Public Shared Property AI_kimi_URL As String
    ''' <summary>
    '''   AI翻译器文心一言URL，用于软件运行关键字翻译
    ''' </summary>
    Public Shared Property AI_wenxinyyiyan_URL As String
    ''' <summary>
    ''' 智能更名输出结果URL、用于智能更名输出结果
    ''' </summary>
    Public Shared Property 智能更名输出结果URL As String
    ''' <summary>
    ''' 创建三视图在线文档URL
    ''' </summary>
    Public Shared Property 创建三视图在线文档URL As String
    ''' <summary>
    ''' TDO辞典URL
    ''' </summary>
    Public Shared Property TDO辞典URL As String
    ''' <summary>
    '''   集成式与接口式的区别URL
    ''' </summary>
    Public Shared Property 集成式与接口式的区别URL As String
    ''' <summary>
    '''   实体清单在线文档URL网址，存放TDO实体清单的使用文档
    ''' </summary>
    Public Shared Property 实体清单在线文档URL As String
    ''' <summary>
    '''   安装包URL
    ''' </summary>
    Public Shared Property 安装包URL As String
    ''' <summary>
    ''' 服务器列表URL through 组队模块在线文档URL are the last of the link values and have no summaries. They are
    ''' filled by the same constructor as the texts, and nothing here combines a base address with a
    ''' path.
    ''' </summary>
    Public Shared Property 服务器列表URL As String
    Public Shared Property 共享类库在线文档URL As String
    Public Shared Property 圆孔统计在线文档URL As String
    Public Shared Property 组队模块在线文档URL As String


    ''' <summary>
    ''' The 批处理 texts are independent of the feature name texts such as 工程图输出 and 引用修复. Renaming a
    ''' feature does not rename its batch entry.
    ''' </summary>
    '处理中线程
    Public Shared Property 批处理PDF与DWG导出 As String
    ''' <summary>
    ''' 批处理PDF与DWG导出 through 批处理部件缩略图 are ten separate values. Each has its own constructor line,
    ''' which follows the same order as these declarations.
    ''' </summary>
    Public Shared Property 批处理替换图框 As String
    Public Shared Property 批处理工程图绘图标准 As String
    Public Shared Property 批处理引用修复 As String
    Public Shared Property 批处理智能更名 As String

    ''' <summary>
    ''' The blank line between 批处理智能更名 and 批处理保存STEP only groups the source. Every 批处理 value behaves
    ''' the same.
    ''' </summary>
    Public Shared Property 批处理保存STEP As String
    Public Shared Property 批处理钣金展开 As String
    Public Shared Property 批处理部件入库 As String
    Public Shared Property 批处理钣金排版工程图 As String

    Public Shared Property 批处理部件绘图标准 As String
    Public Shared Property 批处理部件缩略图 As String
    '--硬件变动--------------------------------------------------------------------------------------------------------------
    Public Shared Property 获取主板SN编码出错 As String
    ''' <summary>
    ''' 获取主板SN编码出错 and 获取CPUID出错 are messages only. This class reads no hardware identifier.
    ''' </summary>
    Public Shared Property 获取CPUID出错 As String
    Public Shared Property 请查看操作引导 As String

    ''' <summary>
    ''' 请先保存数据来源到 reads like a prefix followed by a location. Any location is appended by the
    ''' caller.
    ''' </summary>
    Public Shared Property 请先保存数据来源到 As String

    Public Shared Property 本地配置文件备份缺失 As String
    Public Shared Property 代号7元素序列必须包含工号 As String

    ''' <summary>
    ''' The trailing comment on this line is not stored anywhere. The property gets whatever
    ''' LanguageHelper.基本语言 holds for 请先填写参数行.
    ''' </summary>
    Public Shared Property 请先填写参数行 As String '请先填写参数行：部件尺寸、长度
    Public Shared Property 描述 As String
    Public Shared Property 请选择类目 As String

    '--记录类、文件类--
    Public Shared Property 记录类 As String
    ''' <summary>
    ''' 记录类 and 文件类 are two separate labels. They share no value with 部件分类 or 请选择类目.
    ''' </summary>
    Public Shared Property 文件类 As String

    Public Shared Property 圆孔规格数量必须添加 As String

    Public Shared Property 请输入数量 As String
    ''' <summary>
    ''' 请输入一个大于0的整数 is wording only. No integer is parsed here, so 0, negative or non-numeric input
    ''' is rejected, if at all, by the caller.
    ''' </summary>
    Public Shared Property 请输入一个大于0的整数 As String
    Public Shared Property 输入错误 As String

    ''' <summary>
    ''' SW系统清单与附件清单存在重复请移除重复再试 and 已导出文件数量是 are independent. The second is separate from the four
    ''' 实际导出文件数量为 values.
    ''' </summary>
    Public Shared Property SW系统清单与附件清单存在重复请移除重复再试 As String
    Public Shared Property 已导出文件数量是 As String


    Public Shared Property 请从取号系统的设置中修改到单机取号否则应配置好服务器 As String

    Public Shared Property 查不到订单信息的联络方式将不做处理 As String
    Public Shared Property 您已超过最大下载次数限制 As String
    '登录相关
    Public Shared Property 注册成功您的手机验证码也是SWTDO登录密码 As String

    ''' <summary>
    ''' 秒后重新发送 reads like text following a countdown number. This class has no timer and inserts no
    ''' seconds value.
    ''' </summary>
    Public Shared Property 秒后重新发送 As String
    Public Shared Property 获取验证码 As String
    ''' <summary>
    ''' 验证码不合法, 邮箱地址不合法 and 手机号码不合法 only describe failures. No code, address or number is validated
    ''' here.
    ''' </summary>
    Public Shared Property 验证码不合法 As String
    Public Shared Property 邮箱地址不合法 As String
    Public Shared Property 手机号码不合法 As String
    ''' <summary>
    ''' 防火墙为何报警URL is a link value declared among the login texts, not with the other URLs. Its
    ''' constructor line sits in the same login group.
    ''' </summary>
    Public Shared Property 防火墙为何报警URL As String
    Public Shared Property 验证码也是TDO登录密码 As String
    '云账户资源数量
    Public Shared Property 选型加速 As String

    ''' <summary>
    ''' SWTDO安装引导文件名 and 安装引导文本 are the last two declarations. A new property after them also needs
    ''' a line before End Sub.
    ''' </summary>
    Public Shared Property SWTDO安装引导文件名 As String

    Public Shared Property 安装引导文本 As String

    ''' <summary>
    ''' Runs once per application domain, before the first read or write of any Shared member or the
    ''' first creation of an instance, and the runtime makes other threads wait until it finishes.
    ''' Each line reads one member of LanguageHelper.基本语言 and writes one property through its
    ''' setter. If any read throws, the runtime raises a TypeInitializationException, and every
    ''' later use of Word_list in that application domain throws it again. One failing source member
    ''' therefore disables every text, not just its own.
    ''' </summary>
    Shared Sub New()
        请明日再试 = LanguageHelper.基本语言.请明日再试
        请重启 = LanguageHelper.基本语言.请重启
        请重启软件 = LanguageHelper.基本语言.请重启软件
        月付订单无法注册当前计算机 = LanguageHelper.基本语言.月付订单无法注册当前计算机
        已退出 = LanguageHelper.基本语言.已退出
        登录成功 = LanguageHelper.基本语言.登录成功
        登录失败 = LanguageHelper.基本语言.登录失败
        注销设备失败 = LanguageHelper.基本语言.注销设备失败
        发现新版本 = LanguageHelper.基本语言.发现新版本
        许可验证失败 = LanguageHelper.基本语言.许可验证失败
        原始密码不能为空 = LanguageHelper.基本语言.原始密码不能为空
        新密码不能为空 = LanguageHelper.基本语言.新密码不能为空
        两次密码输入不一致 = LanguageHelper.基本语言.两次密码输入不一致
        注册成功 = LanguageHelper.基本语言.注册成功
        注册失败 = LanguageHelper.基本语言.注册失败
        请重新登陆 = LanguageHelper.基本语言.请重新登陆
        请勿重复 = LanguageHelper.基本语言.请勿重复
        项目卡标题 = LanguageHelper.基本语言.项目卡标题
        项目卡标题企业版 = LanguageHelper.基本语言.项目卡标题企业版
        快捷取号 = LanguageHelper.基本语言.快捷取号
        快捷取号说明 = LanguageHelper.基本语言.快捷取号说明
        随机着色 = LanguageHelper.基本语言.随机着色
        随机着色说明 = LanguageHelper.基本语言.随机着色说明
        部件加速 = LanguageHelper.基本语言.部件加速
        部件加速说明 = LanguageHelper.基本语言.部件加速说明
        工程图输出 = LanguageHelper.基本语言.工程图输出
        工程图输出说明 = LanguageHelper.基本语言.工程图输出说明
        创建三视图 = LanguageHelper.基本语言.创建三视图
        创建三视图说明 = LanguageHelper.基本语言.创建三视图说明
        钣金输出 = LanguageHelper.基本语言.钣金输出
        钣金输出说明 = LanguageHelper.基本语言.钣金输出说明
        数模输出 = LanguageHelper.基本语言.数模输出
        数模输出说明 = LanguageHelper.基本语言.数模输出说明
        部件系统 = LanguageHelper.基本语言.部件系统
        部件系统说明 = LanguageHelper.基本语言.部件系统说明
        ' If reading LanguageHelper.基本语言 leads back into Word_list on the same thread while this
        ' constructor runs, the runtime neither waits nor restarts it. That inner read sees every
        ' property whose line has not yet run as Nothing.
        Prod中心 = LanguageHelper.基本语言.Prod中心
        Prod中心说明 = LanguageHelper.基本语言.Prod中心说明
        备份系统 = LanguageHelper.基本语言.备份系统
        备份系统说明 = LanguageHelper.基本语言.备份系统说明
        替换图框 = LanguageHelper.基本语言.替换图框
        替换图框说明 = LanguageHelper.基本语言.替换图框说明
        绘图标准 = LanguageHelper.基本语言.绘图标准
        绘图标准说明 = LanguageHelper.基本语言.绘图标准说明
        属性管理器 = LanguageHelper.基本语言.属性管理器
        属性管理器说明 = LanguageHelper.基本语言.属性管理器说明
        属性格式化 = LanguageHelper.基本语言.属性格式化
        属性格式化说明 = LanguageHelper.基本语言.属性格式化说明
        代号序列化 = LanguageHelper.基本语言.代号序列化
        代号序列化说明 = LanguageHelper.基本语言.代号序列化说明
        自动更名 = LanguageHelper.基本语言.自动更名
        自动更名说明 = LanguageHelper.基本语言.自动更名说明
        取号系统 = LanguageHelper.基本语言.取号系统
        取号系统说明 = LanguageHelper.基本语言.取号系统说明
        外挂系统 = LanguageHelper.基本语言.外挂系统
        外挂系统说明 = LanguageHelper.基本语言.外挂系统说明
        打开路径 = LanguageHelper.基本语言.打开路径
        打开路径说明 = LanguageHelper.基本语言.打开路径说明
        路径批处理 = LanguageHelper.基本语言.路径批处理
        路径批处理说明 = LanguageHelper.基本语言.路径批处理说明
        环境自检 = LanguageHelper.基本语言.环境自检
        环境自检说明 = LanguageHelper.基本语言.环境自检说明
        引用修复 = LanguageHelper.基本语言.引用修复
        引用修复说明 = LanguageHelper.基本语言.引用修复说明
        智能AI = LanguageHelper.基本语言.智能AI
        智能AI说明 = LanguageHelper.基本语言.智能AI说明
        数模商城 = LanguageHelper.基本语言.数模商城
        数模商城说明 = LanguageHelper.基本语言.数模商城说明
        指导与激活 = LanguageHelper.基本语言.指导与激活
        指导与激活说明 = LanguageHelper.基本语言.指导与激活说明
        产品预设 = LanguageHelper.基本语言.产品预设
        产品预设说明 = LanguageHelper.基本语言.产品预设说明
        文件集标记 = LanguageHelper.基本语言.文件集标记
        文件集标记说明 = LanguageHelper.基本语言.文件集标记说明
        前端生成 = LanguageHelper.基本语言.前端生成
        前端生成说明 = LanguageHelper.基本语言.前端生成说明
        检入 = LanguageHelper.基本语言.检入
        检入说明 = LanguageHelper.基本语言.检入说明
        检出 = LanguageHelper.基本语言.检出
        检出说明 = LanguageHelper.基本语言.检出说明
        类库 = LanguageHelper.基本语言.类库
        类库说明 = LanguageHelper.基本语言.类库说明
        实体清单 = LanguageHelper.基本语言.实体清单
        实体清单说明 = LanguageHelper.基本语言.实体清单说明
        记事本 = LanguageHelper.基本语言.记事本
        记事本说明 = LanguageHelper.基本语言.记事本说明
        ' 实体清单 and 实体清单说明 are assigned just above, between 类库说明 and 记事本, even though they are
        ' declared after 圆孔统计. When adding a line, find its place by name rather than by position.
        SWTDO初始化 = LanguageHelper.基本语言.SWTDO初始化
        SWTDO企业版 = LanguageHelper.基本语言.SWTDO企业版
        SWTDO数据库网络 = LanguageHelper.基本语言.SWTDO数据库网络
        数据库网络 = LanguageHelper.基本语言.数据库网络
        数据库网络说明 = LanguageHelper.基本语言.数据库网络说明
        模块注册 = LanguageHelper.基本语言.模块注册
        模块注册说明 = LanguageHelper.基本语言.模块注册说明
        系统初始化 = LanguageHelper.基本语言.系统初始化
        系统初始化说明 = LanguageHelper.基本语言.系统初始化说明
        数据后台 = LanguageHelper.基本语言.数据后台
        数据后台说明 = LanguageHelper.基本语言.数据后台说明
        圆孔统计 = LanguageHelper.基本语言.圆孔统计
        圆孔统计说明 = LanguageHelper.基本语言.圆孔统计说明
        注册 = LanguageHelper.基本语言.注册
        提示 = LanguageHelper.基本语言.提示
        本命令仅适用于装配和零件 = LanguageHelper.基本语言.本命令仅适用于装配和零件
        本命令仅适用于装配 = LanguageHelper.基本语言.本命令仅适用于装配
        完成 = LanguageHelper.基本语言.完成
        零件 = LanguageHelper.基本语言.零件
        已写入剪贴板 = LanguageHelper.基本语言.已写入剪贴板
        属性格式化对工程图说明 = LanguageHelper.基本语言.属性格式化对工程图说明
        如属性已存在值是否保留原值 = LanguageHelper.基本语言.如属性已存在值是否保留原值
        格式优先原则 = LanguageHelper.基本语言.格式优先原则
        注意 = LanguageHelper.基本语言.注意
        文件占用提示行1 = LanguageHelper.基本语言.文件占用提示行1
        文件占用提示行2 = LanguageHelper.基本语言.文件占用提示行2
        更名失败提示行0 = LanguageHelper.基本语言.更名失败提示行0
        更名失败提示行1 = LanguageHelper.基本语言.更名失败提示行1
        更名失败提示行2 = LanguageHelper.基本语言.更名失败提示行2
        更名失败提示行3 = LanguageHelper.基本语言.更名失败提示行3
        更名失败提示行4 = LanguageHelper.基本语言.更名失败提示行4
        更名失败提示行5 = LanguageHelper.基本语言.更名失败提示行5
        更名失败提示行6 = LanguageHelper.基本语言.更名失败提示行6
        属性修改失败提示行0 = LanguageHelper.基本语言.属性修改失败提示行0
        属性修改失败提示行1 = LanguageHelper.基本语言.属性修改失败提示行1
        本命令仅适用于工程图环境 = LanguageHelper.基本语言.本命令仅适用于工程图环境
        无工程图 = LanguageHelper.基本语言.无工程图
        请校验模板完整性 = LanguageHelper.基本语言.请校验模板完整性
        当前Windwos账户并非管理员组 = LanguageHelper.基本语言.当前Windwos账户并非管理员组
        当前项目的SW文件夹路径不存在 = LanguageHelper.基本语言.当前项目的SW文件夹路径不存在
        要关闭其他文档吗 = LanguageHelper.基本语言.要关闭其他文档吗
        必须关闭所有文档才可执行 = LanguageHelper.基本语言.必须关闭所有文档才可执行
        ' ISsheet判断 and 用钣金厚度属性判断是否钣金的判断词 are copied here exactly like the message texts. If 基本语言
        ' returns something else for them, that new value takes effect on the first access to
        ' Word_list.
        ISsheet判断 = LanguageHelper.基本语言.ISsheet判断
        用钣金厚度属性判断是否钣金的判断词 = LanguageHelper.基本语言.用钣金厚度属性判断是否钣金的判断词
        网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 = LanguageHelper.基本语言.网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败
        当前项目文件夹内存在只读文件 = LanguageHelper.基本语言.当前项目文件夹内存在只读文件
        服务器接口无效 = LanguageHelper.基本语言.服务器接口无效
        零件多实体着色提示 = LanguageHelper.基本语言.零件多实体着色提示
        ' The path values start here and take the same route as the messages: one read from
        ' LanguageHelper.基本语言 each. No folder is created, combined or checked in this constructor.
        SW设计库路径 = LanguageHelper.基本语言.SW设计库路径
        OneFile路径 = LanguageHelper.基本语言.OneFile路径
        设计库零件路径 = LanguageHelper.基本语言.设计库零件路径
        设计库装配路径 = LanguageHelper.基本语言.设计库装配路径
        设计库A4P路径 = LanguageHelper.基本语言.设计库A4P路径
        设计库w文件模板路径 = LanguageHelper.基本语言.设计库w文件模板路径
        设计库BOM路径 = LanguageHelper.基本语言.设计库BOM路径
        设计库自定义属性文件路径 = LanguageHelper.基本语言.设计库自定义属性文件路径
        设计库h绘图标准路径 = LanguageHelper.基本语言.设计库h绘图标准路径
        设计库h宏路径 = LanguageHelper.基本语言.设计库h宏路径
        设计库c材质库路径 = LanguageHelper.基本语言.设计库c材质库路径
        设计库t图纸格式路径 = LanguageHelper.基本语言.设计库t图纸格式路径
        设计库h焊件切割清单路径 = LanguageHelper.基本语言.设计库h焊件切割清单路径
        设计库x修订表路径 = LanguageHelper.基本语言.设计库x修订表路径
        设计库k草图块路径 = LanguageHelper.基本语言.设计库k草图块路径
        设计库y颜色样块路径 = LanguageHelper.基本语言.设计库y颜色样块路径
        设计库w自定义外观路径 = LanguageHelper.基本语言.设计库w自定义外观路径
        设计库r设计日志路径 = LanguageHelper.基本语言.设计库r设计日志路径
        设计库s设计库路径 = LanguageHelper.基本语言.设计库s设计库路径
        设计库c常用尺寸路径 = LanguageHelper.基本语言.设计库c常用尺寸路径
        设计库h焊件轮廓路径 = LanguageHelper.基本语言.设计库h焊件轮廓路径
        设计库z自定义属性文件路径 = LanguageHelper.基本语言.设计库z自定义属性文件路径
        设计库c冲孔表路径 = LanguageHelper.基本语言.设计库c冲孔表路径
        设计库DWG映射路径 = LanguageHelper.基本语言.设计库DWG映射路径
        设计库DWG库路径 = LanguageHelper.基本语言.设计库DWG库路径
        设计库S设置复制路径 = LanguageHelper.基本语言.设计库S设置复制路径
        设计库w外挂路径 = LanguageHelper.基本语言.设计库w外挂路径
        设计库b钣金折弯系数表路径 = LanguageHelper.基本语言.设计库b钣金折弯系数表路径
        ' Resources路径 and Resources自定义属性文件夹路径 are read separately, so the second is not recomputed
        ' when the first changes. Each takes its own source member.
        Resources路径 = LanguageHelper.基本语言.Resources路径
        Resources自定义属性文件夹路径 = LanguageHelper.基本语言.Resources自定义属性文件夹路径
        项目路径报价单 = LanguageHelper.基本语言.项目路径报价单
        项目路径开发资料 = LanguageHelper.基本语言.项目路径开发资料
        项目路径照片 = LanguageHelper.基本语言.项目路径照片
        项目路径设计参考 = LanguageHelper.基本语言.项目路径设计参考
        项目路径其他文件 = LanguageHelper.基本语言.项目路径其他文件
        项目路径报告 = LanguageHelper.基本语言.项目路径报告
        项目路径专利 = LanguageHelper.基本语言.项目路径专利
        ' The template path values are copied as they are. If a source member returns Nothing, the
        ' property stays Nothing and nothing falls back to another path.
        DWG映射模板文件路径 = LanguageHelper.基本语言.DWG映射模板文件路径
        零件DOT模板文件路径 = LanguageHelper.基本语言.零件DOT模板文件路径
        装配体DOT模板文件路径 = LanguageHelper.基本语言.装配体DOT模板文件路径
        ' Each MEzbw_ line repeats the full identifier on both sides. Renaming one means changing
        ' the declaration, this line and the member on LanguageHelper.基本语言 together.
        MEzbw_工程图属性模板模板文件路径 = LanguageHelper.基本语言.MEzbw_工程图属性模板模板文件路径
        MEzbw_焊件属性模板模板文件路径 = LanguageHelper.基本语言.MEzbw_焊件属性模板模板文件路径
        MEzbw_零件属性模板模板文件路径 = LanguageHelper.基本语言.MEzbw_零件属性模板模板文件路径
        MEzbw_装配体属性模板模板文件路径 = LanguageHelper.基本语言.MEzbw_装配体属性模板模板文件路径
        修订表模板文件路径 = LanguageHelper.基本语言.修订表模板文件路径
        绘图标准模板文件路径 = LanguageHelper.基本语言.绘图标准模板文件路径
        Part标准模板文件路径 = LanguageHelper.基本语言.Part标准模板文件路径
        全方程BOM表模板文件路径 = LanguageHelper.基本语言.全方程BOM表模板文件路径
        去质量参数全方程BOM表模板文件路径 = LanguageHelper.基本语言.去质量参数全方程BOM表模板文件路径
        折弯系数表模板文件路径 = LanguageHelper.基本语言.折弯系数表模板文件路径
        冲孔表模板文件路径 = LanguageHelper.基本语言.冲孔表模板文件路径
        混合实体全参数切割清单模板文件路径 = LanguageHelper.基本语言.混合实体全参数切割清单模板文件路径
        打包提示行1 = LanguageHelper.基本语言.打包提示行1
        打包提示行2 = LanguageHelper.基本语言.打包提示行2
        没有活动文档 = LanguageHelper.基本语言.没有活动文档
        提示保存 = LanguageHelper.基本语言.提示保存
        已打包到 = LanguageHelper.基本语言.已打包到
        的配置 = LanguageHelper.基本语言.的配置
        缺失代号无法入库 = LanguageHelper.基本语言.缺失代号无法入库
        ' The three format-named values follow next. They are copied as plain strings, with no
        ' check that they form a valid DateTime pattern.
        SW系统设置完成 = LanguageHelper.基本语言.SW系统设置完成
        文件名yyyyMMddHHmmss = LanguageHelper.基本语言.文件名yyyyMMddHHmmss
        数据库yyyyMMddHHmmss = LanguageHelper.基本语言.数据库yyyyMMddHHmmss
        短日期yyyyMMdd = LanguageHelper.基本语言.短日期yyyyMMdd
        邮件地址填写错误将无法接收登录密码 = LanguageHelper.基本语言.邮件地址填写错误将无法接收登录密码
        如无误请确定 = LanguageHelper.基本语言.如无误请确定
        邮件单号下单途径出错将造机器码错误应细致检查 = LanguageHelper.基本语言.邮件单号下单途径出错将造机器码错误应细致检查
        如新增模块注册 = LanguageHelper.基本语言.如新增模块注册
        提示激活 = LanguageHelper.基本语言.提示激活
        提示使用Datacontrol激活 = LanguageHelper.基本语言.提示使用Datacontrol激活
        当前版本 = LanguageHelper.基本语言.当前版本
        全新安装准备 = LanguageHelper.基本语言.全新安装准备
        请选择支付途径和输入订单号及下单邮件 = LanguageHelper.基本语言.请选择支付途径和输入订单号及下单邮件
        接下来请于windows控制面板卸载本软 = LanguageHelper.基本语言.接下来请于windows控制面板卸载本软
        请先选择原项目路径 = LanguageHelper.基本语言.请先选择原项目路径
        新旧路径必选 = LanguageHelper.基本语言.新旧路径必选
        对SW的文件引用机制不够了解 = LanguageHelper.基本语言.对SW的文件引用机制不够了解
        无生产文件导出请检查生产文件是否存放于Prod = LanguageHelper.基本语言.无生产文件导出请检查生产文件是否存放于Prod
        如修改安装路径 = LanguageHelper.基本语言.如修改安装路径
        数据后台不支持缩略图导出 = LanguageHelper.基本语言.数据后台不支持缩略图导出
        实际导出文件数量为 = LanguageHelper.基本语言.实际导出文件数量为
        实际导出文件数量为2 = LanguageHelper.基本语言.实际导出文件数量为2
        实际导出文件数量为3 = LanguageHelper.基本语言.实际导出文件数量为3
        实际导出文件数量为4 = LanguageHelper.基本语言.实际导出文件数量为4
        邮件发送成功 = LanguageHelper.基本语言.邮件发送成功
        邮件发送失败 = LanguageHelper.基本语言.邮件发送失败
        请先登录网络账号 = LanguageHelper.基本语言.请先登录网络账号
        请输入问题或意见 = LanguageHelper.基本语言.请输入问题或意见
        单机激活已完成请勿重复激活 = LanguageHelper.基本语言.单机激活已完成请勿重复激活
        退出 = LanguageHelper.基本语言.退出
        刹车 = LanguageHelper.基本语言.刹车
        批处理已强制中断 = LanguageHelper.基本语言.批处理已强制中断
        左键刹车右键菜单 = LanguageHelper.基本语言.左键刹车右键菜单
        自动备份运行中 = LanguageHelper.基本语言.自动备份运行中
        外挂表字段_名称 = LanguageHelper.基本语言.外挂表字段_名称
        外挂表字段_对象 = LanguageHelper.基本语言.外挂表字段_对象
        外挂表字段_工具分类 = LanguageHelper.基本语言.外挂表字段_工具分类
        外挂表字段_模块名 = LanguageHelper.基本语言.外挂表字段_模块名
        外挂表字段_说明 = LanguageHelper.基本语言.外挂表字段_说明
        外挂表字段_工具路径 = LanguageHelper.基本语言.外挂表字段_工具路径
        外挂表字段_类型 = LanguageHelper.基本语言.外挂表字段_类型
        ' Prod表字段_清单名称 is followed by the four unprefixed 表字段_ lines and then the remaining
        ' Prod表字段_ lines, matching the declaration order above.
        Prod表字段_清单名称 = LanguageHelper.基本语言.Prod表字段_清单名称
        表字段_代号 = LanguageHelper.基本语言.表字段_代号
        表字段_名称 = LanguageHelper.基本语言.表字段_名称
        表字段_配置 = LanguageHelper.基本语言.表字段_配置
        表字段_部件分类 = LanguageHelper.基本语言.表字段_部件分类
        Prod表字段_版本 = LanguageHelper.基本语言.Prod表字段_版本
        Prod表字段_数量 = LanguageHelper.基本语言.Prod表字段_数量
        Prod表字段_设计者 = LanguageHelper.基本语言.Prod表字段_设计者
        Prod表字段_文件区分 = LanguageHelper.基本语言.Prod表字段_文件区分
        Prod表字段_来源 = LanguageHelper.基本语言.Prod表字段_来源
        Prod表字段_扩展名 = LanguageHelper.基本语言.Prod表字段_扩展名
        Prod表字段_标记 = LanguageHelper.基本语言.Prod表字段_标记
        Prod表字段_文件名 = LanguageHelper.基本语言.Prod表字段_文件名
        Prod表字段_路径 = LanguageHelper.基本语言.Prod表字段_路径
        Prod表字段_工艺 = LanguageHelper.基本语言.Prod表字段_工艺
        Prod表字段_喷涂 = LanguageHelper.基本语言.Prod表字段_喷涂
        Prod表字段_型号 = LanguageHelper.基本语言.Prod表字段_型号
        Prod表字段_素材 = LanguageHelper.基本语言.Prod表字段_素材
        Prod表字段_质量 = LanguageHelper.基本语言.Prod表字段_质量
        Prod表字段_表面积 = LanguageHelper.基本语言.Prod表字段_表面积
        置顶展开面 = LanguageHelper.基本语言.置顶展开面
        Part表字段_更新时间 = LanguageHelper.基本语言.Part表字段_更新时间
        已钉住 = LanguageHelper.基本语言.已钉住
        已悬浮 = LanguageHelper.基本语言.已悬浮
        Part表字段_备用1 = LanguageHelper.基本语言.Part表字段_备用1
        Part表字段_备用2 = LanguageHelper.基本语言.Part表字段_备用2
        Part表字段_参数串 = LanguageHelper.基本语言.Part表字段_参数串
        Part表字段_路径 = LanguageHelper.基本语言.Part表字段_路径
        Part表字段_已参数化 = LanguageHelper.基本语言.Part表字段_已参数化
        ' The sixteen Parm lines run in declaration order. Because each is a separate assignment,
        ' leaving one out would leave just that Parm value Nothing.
        Parm顶级路径 = LanguageHelper.基本语言.Parm顶级路径
        Parm缩略图 = LanguageHelper.基本语言.Parm缩略图
        Parm尺寸名 = LanguageHelper.基本语言.Parm尺寸名
        Parm尺寸值 = LanguageHelper.基本语言.Parm尺寸值
        Parm阵列 = LanguageHelper.基本语言.Parm阵列
        Parm缩写 = LanguageHelper.基本语言.Parm缩写
        Parm图片路径 = LanguageHelper.基本语言.Parm图片路径
        Parm配置 = LanguageHelper.基本语言.Parm配置
        Parm重命名 = LanguageHelper.基本语言.Parm重命名
        Parm下限 = LanguageHelper.基本语言.Parm下限
        Parm上限 = LanguageHelper.基本语言.Parm上限
        Parm增量 = LanguageHelper.基本语言.Parm增量
        Parm方程式 = LanguageHelper.基本语言.Parm方程式
        Parm参数化部件 = LanguageHelper.基本语言.Parm参数化部件
        Parm可压缩实例 = LanguageHelper.基本语言.Parm可压缩实例
        Parm多配置实例 = LanguageHelper.基本语言.Parm多配置实例
        不符合增量指定推荐设置为 = LanguageHelper.基本语言.不符合增量指定推荐设置为
        备份表字段_缩略图 = LanguageHelper.基本语言.备份表字段_缩略图
        备份表字段_关键词 = LanguageHelper.基本语言.备份表字段_关键词
        备份表字段_重要等级 = LanguageHelper.基本语言.备份表字段_重要等级
        备份表字段_变更时间 = LanguageHelper.基本语言.备份表字段_变更时间
        备份表字段_变更内容 = LanguageHelper.基本语言.备份表字段_变更内容
        备份表字段_打包路径 = LanguageHelper.基本语言.备份表字段_打包路径
        备份表字段_项目名称 = LanguageHelper.基本语言.备份表字段_项目名称
        备份表字段_图片路径 = LanguageHelper.基本语言.备份表字段_图片路径
        迁移后的项目仅可通过DataControl导出生产文件 = LanguageHelper.基本语言.迁移后的项目仅可通过DataControl导出生产文件
        ' The four dgvcutlist字段_ lines are independent of the 属性名, 属性值 and 切割清单项目名 lines near the
        ' end of this constructor.
        dgvcutlist字段_部件路径 = LanguageHelper.基本语言.dgvcutlist字段_部件路径
        dgvcutlist字段_切割清单项目名 = LanguageHelper.基本语言.dgvcutlist字段_切割清单项目名
        dgvcutlist字段_属性名 = LanguageHelper.基本语言.dgvcutlist字段_属性名
        dgvcutlist字段_属性值 = LanguageHelper.基本语言.dgvcutlist字段_属性值
        未选择任何数据 = LanguageHelper.基本语言.未选择任何数据
        没有记录不能导出数据 = LanguageHelper.基本语言.没有记录不能导出数据
        文件保存位置 = LanguageHelper.基本语言.文件保存位置
        数据导出成功 = LanguageHelper.基本语言.数据导出成功
        已删除条数提示 = LanguageHelper.基本语言.已删除条数提示
        文件不存在 = LanguageHelper.基本语言.文件不存在
        该路径备份已不存在 = LanguageHelper.基本语言.该路径备份已不存在
        激活校验失败 = LanguageHelper.基本语言.激活校验失败
        机器码已复制到剪贴板 = LanguageHelper.基本语言.机器码已复制到剪贴板
        请输入用激活码 = LanguageHelper.基本语言.请输入用激活码
        激活码无效 = LanguageHelper.基本语言.激活码无效
        初始化提示行1 = LanguageHelper.基本语言.初始化提示行1
        初始化提示行2 = LanguageHelper.基本语言.初始化提示行2
        初始化提示行3 = LanguageHelper.基本语言.初始化提示行3
        数据库初始化提示 = LanguageHelper.基本语言.数据库初始化提示
        数据库初始化完成 = LanguageHelper.基本语言.数据库初始化完成
        数据库初始化失败因为 = LanguageHelper.基本语言.数据库初始化失败因为
        数据导出完成并保存于 = LanguageHelper.基本语言.数据导出完成并保存于
        数据导出失败因为 = LanguageHelper.基本语言.数据导出失败因为
        数据库压缩完成 = LanguageHelper.基本语言.数据库压缩完成
        数据库压缩失败因为 = LanguageHelper.基本语言.数据库压缩失败因为
        提示单机激活许可备份失败 = LanguageHelper.基本语言.提示单机激活许可备份失败
        提示用户信息备份失败 = LanguageHelper.基本语言.提示用户信息备份失败
        重要 = LanguageHelper.基本语言.重要
        提示数据库备份失败 = LanguageHelper.基本语言.提示数据库备份失败
        提示配置文件备份失败 = LanguageHelper.基本语言.提示配置文件备份失败
        系统备份完成通知 = LanguageHelper.基本语言.系统备份完成通知
        系统备份失败通知 = LanguageHelper.基本语言.系统备份失败通知
        系统还原完成通知 = LanguageHelper.基本语言.系统还原完成通知
        系统还原失败通知 = LanguageHelper.基本语言.系统还原失败通知
        本命令不可独立运行 = LanguageHelper.基本语言.本命令不可独立运行
        断网提示 = LanguageHelper.基本语言.断网提示
        未连接网络 = LanguageHelper.基本语言.未连接网络
        正在使用代理服务器 = LanguageHelper.基本语言.正在使用代理服务器
        ﾕｰｻﾞﾃﾞｰﾀ正確 = LanguageHelper.基本语言.ﾕｰｻﾞﾃﾞｰﾀ正確
        更新情報準備中 = LanguageHelper.基本语言.更新情報準備中
        未检查到任何更新 = LanguageHelper.基本语言.未检查到任何更新
        该版本 = LanguageHelper.基本语言.该版本
        已是最新版本 = LanguageHelper.基本语言.已是最新版本
        当前最新版本为 = LanguageHelper.基本语言.当前最新版本为
        即将下载 = LanguageHelper.基本语言.即将下载
        下载完成 = LanguageHelper.基本语言.下载完成
        更新完成 = LanguageHelper.基本语言.更新完成
        请先完成模块注册 = LanguageHelper.基本语言.请先完成模块注册
        请先完成模块预设置 = LanguageHelper.基本语言.请先完成模块预设置
        请查看禁用邮件列表 = LanguageHelper.基本语言.请查看禁用邮件列表
        提示删除SW设计库 = LanguageHelper.基本语言.提示删除SW设计库
        初始项目序号不可小于1 = LanguageHelper.基本语言.初始项目序号不可小于1
        ' _法兰 is assigned through its property like any other name. The underscore does not make
        ' this line touch a backing field.
        _法兰 = LanguageHelper.基本语言._法兰
        空格法兰 = LanguageHelper.基本语言.空格法兰
        请输入设计者 = LanguageHelper.基本语言.请输入设计者
        测试项目 = LanguageHelper.基本语言.测试项目
        模板文件部署已完成 = LanguageHelper.基本语言.模板文件部署已完成
        机械锁已创建 = LanguageHelper.基本语言.机械锁已创建
        部署确认 = LanguageHelper.基本语言.部署确认
        初始项目序号不可为0 = LanguageHelper.基本语言.初始项目序号不可为0
        星参数必填 = LanguageHelper.基本语言.星参数必填
        部件初始序号应大于最大序号 = LanguageHelper.基本语言.部件初始序号应大于最大序号
        项目初始序号应大于最大序号 = LanguageHelper.基本语言.项目初始序号应大于最大序号
        反对C盘 = LanguageHelper.基本语言.反对C盘
        建议DE盘 = LanguageHelper.基本语言.建议DE盘
        提示SY系统备份 = LanguageHelper.基本语言.提示SY系统备份
        是否继续运行 = LanguageHelper.基本语言.是否继续运行
        务请创建一个项目 = LanguageHelper.基本语言.务请创建一个项目
        属性标签模板创建完成 = LanguageHelper.基本语言.属性标签模板创建完成
        初始化已完成 = LanguageHelper.基本语言.初始化已完成
        删除Locked = LanguageHelper.基本语言.删除Locked
        创建项目 = LanguageHelper.基本语言.创建项目
        请输入待创建项目名称 = LanguageHelper.基本语言.请输入待创建项目名称
        请输入部件名称 = LanguageHelper.基本语言.请输入部件名称
        该项目路径已存在 = LanguageHelper.基本语言.该项目路径已存在
        已创建 = LanguageHelper.基本语言.已创建
        请先创建项目路径 = LanguageHelper.基本语言.请先创建项目路径
        文件已经存在 = LanguageHelper.基本语言.文件已经存在
        项目文件夹 = LanguageHelper.基本语言.项目文件夹
        多个SW启动警告 = LanguageHelper.基本语言.多个SW启动警告
        ' Messages that state rules, such as this one about distinct folders, are copied without
        ' any check, so the rule exists in the wording only.
        SW文件夹Prod文件夹备份系统文件夹应不同 = LanguageHelper.基本语言.SW文件夹Prod文件夹备份系统文件夹应不同
        请添加No1 = LanguageHelper.基本语言.请添加No1
        请检查文件区分格式 = LanguageHelper.基本语言.请检查文件区分格式
        请先处理失败文件 = LanguageHelper.基本语言.请先处理失败文件
        请添加名称 = LanguageHelper.基本语言.请添加名称
        ' Prod清单创建失败失败可能原因如下 is copied as one string. Any list of reasons shown after it is added
        ' by the reader.
        Prod清单创建失败失败可能原因如下 = LanguageHelper.基本语言.Prod清单创建失败失败可能原因如下
        重复代号移除 = LanguageHelper.基本语言.重复代号移除
        预定义 = LanguageHelper.基本语言.预定义
        计算值 = LanguageHelper.基本语言.计算值
        请通过筛选输入Prod清单名称 = LanguageHelper.基本语言.请通过筛选输入Prod清单名称
        无子元件被选中提示 = LanguageHelper.基本语言.无子元件被选中提示
        无子元件被选中是否将装配全部子元件保存为独立文件 = LanguageHelper.基本语言.无子元件被选中是否将装配全部子元件保存为独立文件
        该部件为无附件记录 = LanguageHelper.基本语言.该部件为无附件记录
        请完成初始化过程 = LanguageHelper.基本语言.请完成初始化过程
        当前文件路径是 = LanguageHelper.基本语言.当前文件路径是
        本命令仅支持第3 = LanguageHelper.基本语言.本命令仅支持第3
        本命令仅支持SW2019及以上版本 = LanguageHelper.基本语言.本命令仅支持SW2019及以上版本
        ' After this line the assignments reach the explicitly written properties. Their Set
        ' blocks store into the private fields, so the result is the same as for the
        ' auto-implemented ones.
        SW2018以下版本应谨慎使用 = LanguageHelper.基本语言.SW2018以下版本应谨慎使用
        缩略图并未删除 = LanguageHelper.基本语言.缩略图并未删除
        备份文件并未删除 = LanguageHelper.基本语言.备份文件并未删除
        数量大于1的部件不可刷新 = LanguageHelper.基本语言.数量大于1的部件不可刷新
        移动到Prod = LanguageHelper.基本语言.移动到Prod
        件生产文件未经替换 = LanguageHelper.基本语言.件生产文件未经替换
        是否清除Prod存储库外原文件 = LanguageHelper.基本语言.是否清除Prod存储库外原文件
        移动了 = LanguageHelper.基本语言.移动了
        替换了 = LanguageHelper.基本语言.替换了
        在SW文件同级目录发现生产文件 = LanguageHelper.基本语言.在SW文件同级目录发现生产文件
        如果Prod存储库中已存在相同文件 = LanguageHelper.基本语言.如果Prod存储库中已存在相同文件
        仅装配下可添加数量属性 = LanguageHelper.基本语言.仅装配下可添加数量属性
        属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 = LanguageHelper.基本语言.属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉
        ' Prodtools不建议添加属性数量 and the quantity messages before it each take their own source
        ' member, and all three are stored in private fields.
        Prodtools不建议添加属性数量 = LanguageHelper.基本语言.Prodtools不建议添加属性数量
        请输入占位位数 = LanguageHelper.基本语言.请输入占位位数
        ' The fourteen ProdTool_ lines run consecutively in declaration order. Each writes one
        ' field through its setter.
        ProdTool_装配名 = LanguageHelper.基本语言.ProdTool_装配名
        ProdTool_短日期 = LanguageHelper.基本语言.ProdTool_短日期
        ProdTool_版本自定义 = LanguageHelper.基本语言.ProdTool_版本自定义
        ProdTool_TDO项目名有扩展 = LanguageHelper.基本语言.ProdTool_TDO项目名有扩展
        ProdTool_TDO项目名 = LanguageHelper.基本语言.ProdTool_TDO项目名
        ProdTool_文件名 = LanguageHelper.基本语言.ProdTool_文件名
        ProdTool_位限数 = LanguageHelper.基本语言.ProdTool_位限数
        ProdTool_TDO代号 = LanguageHelper.基本语言.ProdTool_TDO代号
        ProdTool_属性 = LanguageHelper.基本语言.ProdTool_属性
        ProdTool_自定义 = LanguageHelper.基本语言.ProdTool_自定义
        ProdTool_自然数 = LanguageHelper.基本语言.ProdTool_自然数
        ProdTool_层级 = LanguageHelper.基本语言.ProdTool_层级
        ProdTool_组件标记 = LanguageHelper.基本语言.ProdTool_组件标记
        ProdTool_零件标记 = LanguageHelper.基本语言.ProdTool_零件标记
        扩展 = LanguageHelper.基本语言.扩展
        工号 = LanguageHelper.基本语言.工号
        部件序号 = LanguageHelper.基本语言.部件序号
        请勿重复使用 = LanguageHelper.基本语言.请勿重复使用
        特征字符 = LanguageHelper.基本语言.特征字符
        特征字符必填 = LanguageHelper.基本语言.特征字符必填
        必须包括自然数或TDO代号 = LanguageHelper.基本语言.必须包括自然数或TDO代号
        请20位以内 = LanguageHelper.基本语言.请20位以内
        已保存 = LanguageHelper.基本语言.已保存
        已清除 = LanguageHelper.基本语言.已清除
        存在重复新名称 = LanguageHelper.基本语言.存在重复新名称
        ' UAC设置提示 and the status texts around it are copied one line at a time. Nothing is shared
        ' between these assignments.
        UAC设置提示 = LanguageHelper.基本语言.UAC设置提示
        打包目标路径不为空提示 = LanguageHelper.基本语言.打包目标路径不为空提示
        文件占用无法清除 = LanguageHelper.基本语言.文件占用无法清除
        没有粉色待修改属性 = LanguageHelper.基本语言.没有粉色待修改属性
        属性修改完成前禁止排序 = LanguageHelper.基本语言.属性修改完成前禁止排序
        不可为空 = LanguageHelper.基本语言.不可为空
        需要切割清单信息yesnocancel = LanguageHelper.基本语言.需要切割清单信息yesnocancel
        需要切割清单信息yesno = LanguageHelper.基本语言.需要切割清单信息yesno
        本命令要求工程图与部件同名要求部件与工程图在同级目录下 = LanguageHelper.基本语言.本命令要求工程图与部件同名要求部件与工程图在同级目录下
        没有多实体可以提取信息 = LanguageHelper.基本语言.没有多实体可以提取信息
        批量模式将删除所有已经存在的同名工程图 = LanguageHelper.基本语言.批量模式将删除所有已经存在的同名工程图
        请完成切割清单属性修改再做输出 = LanguageHelper.基本语言.请完成切割清单属性修改再做输出
        文件名插入到Description = LanguageHelper.基本语言.文件名插入到Description
        在零件中是否存在对应的切割清单项目名 = LanguageHelper.基本语言.在零件中是否存在对应的切割清单项目名
        改写切割清单项目名不可修改其他 = LanguageHelper.基本语言.改写切割清单项目名不可修改其他
        设计树下的错误节点选择提示 = LanguageHelper.基本语言.设计树下的错误节点选择提示
        装配下暂不支持多选切割清单 = LanguageHelper.基本语言.装配下暂不支持多选切割清单
        项目统计使用要求 = LanguageHelper.基本语言.项目统计使用要求
        与SW文件同名的文件无需添加 = LanguageHelper.基本语言.与SW文件同名的文件无需添加
        请勿重复添加相同附件 = LanguageHelper.基本语言.请勿重复添加相同附件
        附件表还未加入SW系统表 = LanguageHelper.基本语言.附件表还未加入SW系统表
        请先做项目统计 = LanguageHelper.基本语言.请先做项目统计
        统计状态不可使用 = LanguageHelper.基本语言.统计状态不可使用
        属性名请勿包含冒号 = LanguageHelper.基本语言.属性名请勿包含冒号
        仅支持此路径下的文件 = LanguageHelper.基本语言.仅支持此路径下的文件
        请检查是否有无后缀文件 = LanguageHelper.基本语言.请检查是否有无后缀文件
        同名工程图已更新 = LanguageHelper.基本语言.同名工程图已更新
        路径批处理不支持添加数量 = LanguageHelper.基本语言.路径批处理不支持添加数量
        不支持TDOF2重命名 = LanguageHelper.基本语言.不支持TDOF2重命名
        属性管理器添加数量 = LanguageHelper.基本语言.属性管理器添加数量
        打开失败 = LanguageHelper.基本语言.打开失败
        存在非TDOcnv标准格式 = LanguageHelper.基本语言.存在非TDOcnv标准格式
        存在文件区分避让 = LanguageHelper.基本语言.存在文件区分避让
        只读文件被跳过 = LanguageHelper.基本语言.只读文件被跳过
        部分文件无法获取缩略图 = LanguageHelper.基本语言.部分文件无法获取缩略图
        请检查该文件切割清单属性因无法通过表达式提取属性值 = LanguageHelper.基本语言.请检查该文件切割清单属性因无法通过表达式提取属性值
        无焊件可输出 = LanguageHelper.基本语言.无焊件可输出
        不符合执行条件未执行 = LanguageHelper.基本语言.不符合执行条件未执行
        请勿重复添加相同尺寸 = LanguageHelper.基本语言.请勿重复添加相同尺寸
        必须给参数尺寸命名 = LanguageHelper.基本语言.必须给参数尺寸命名
        无代号不可入库 = LanguageHelper.基本语言.无代号不可入库
        勾选 = LanguageHelper.基本语言.勾选
        尺寸名 = LanguageHelper.基本语言.尺寸名
        尺寸值 = LanguageHelper.基本语言.尺寸值
        尺寸备注 = LanguageHelper.基本语言.尺寸备注
        主参 = LanguageHelper.基本语言.主参
        缩略图 = LanguageHelper.基本语言.缩略图
        图片路径 = LanguageHelper.基本语言.图片路径
        仅允许数字 = LanguageHelper.基本语言.仅允许数字
        请检查邮件已输入的激活码长度不够 = LanguageHelper.基本语言.请检查邮件已输入的激活码长度不够
        配置文件保存成功请重启软件 = LanguageHelper.基本语言.配置文件保存成功请重启软件
        如对顶级装配运行请取消选中 = LanguageHelper.基本语言.如对顶级装配运行请取消选中
        应注意检查数量等属性 = LanguageHelper.基本语言.应注意检查数量等属性
        代号属性将根据预设批量赋予 = LanguageHelper.基本语言.代号属性将根据预设批量赋予
        ' Prod刷新警告 is copied through its setter like the others. Its value does not depend on any
        ' line before it.
        Prod刷新警告 = LanguageHelper.基本语言.Prod刷新警告
        请选择切割清单项目对应文件名 = LanguageHelper.基本语言.请选择切割清单项目对应文件名
        切割清单项目名同名图纸不存在 = LanguageHelper.基本语言.切割清单项目名同名图纸不存在
        切割清单项目名同名图纸不存在提示 = LanguageHelper.基本语言.切割清单项目名同名图纸不存在提示
        工程图不存在提示 = LanguageHelper.基本语言.工程图不存在提示
        部件不存在提示 = LanguageHelper.基本语言.部件不存在提示
        单机激活许可导入失败提示 = LanguageHelper.基本语言.单机激活许可导入失败提示
        用户信息导入失败提示 = LanguageHelper.基本语言.用户信息导入失败提示
        用户机器码ID导入失败提示 = LanguageHelper.基本语言.用户机器码ID导入失败提示
        许可证明文件内容行0 = LanguageHelper.基本语言.许可证明文件内容行0
        许可证明文件内容行1 = LanguageHelper.基本语言.许可证明文件内容行1
        许可证明文件内容行2 = LanguageHelper.基本语言.许可证明文件内容行2
        机器码获取存在问题 = LanguageHelper.基本语言.机器码获取存在问题
        统计表 = LanguageHelper.基本语言.统计表
        属性调整表 = LanguageHelper.基本语言.属性调整表
        无切割清单可统计 = LanguageHelper.基本语言.无切割清单可统计
        请先完成切割清单格式化 = LanguageHelper.基本语言.请先完成切割清单格式化
        属性集群 = LanguageHelper.基本语言.属性集群
        正确的低版本部件引用使用提示 = LanguageHelper.基本语言.正确的低版本部件引用使用提示
        没有待修复黄色标记部件 = LanguageHelper.基本语言.没有待修复黄色标记部件
        备份部件将全部设置为只读知悉 = LanguageHelper.基本语言.备份部件将全部设置为只读知悉
        应知悉当前设定为组队模式 = LanguageHelper.基本语言.应知悉当前设定为组队模式
        发现Prod中存在上述旧版文件是否覆盖 = LanguageHelper.基本语言.发现Prod中存在上述旧版文件是否覆盖
        是否删除根目录输出文件 = LanguageHelper.基本语言.是否删除根目录输出文件
        请仅使用本命令导出模板 = LanguageHelper.基本语言.请仅使用本命令导出模板
        选型加速Excel模板 = LanguageHelper.基本语言.选型加速Excel模板
        紧固件Excel模板 = LanguageHelper.基本语言.紧固件Excel模板
        输入有误请重新输入 = LanguageHelper.基本语言.输入有误请重新输入
        请输入下单邮件地址 = LanguageHelper.基本语言.请输入下单邮件地址
        默认配置名 = LanguageHelper.基本语言.默认配置名
        文件区分 = LanguageHelper.基本语言.文件区分
        版本 = LanguageHelper.基本语言.版本
        配置 = LanguageHelper.基本语言.配置
        表面积 = LanguageHelper.基本语言.表面积
        创建时间 = LanguageHelper.基本语言.创建时间
        最终保存 = LanguageHelper.基本语言.最终保存
        设计者 = LanguageHelper.基本语言.设计者
        制图者 = LanguageHelper.基本语言.制图者
        公司 = LanguageHelper.基本语言.公司
        网站 = LanguageHelper.基本语言.网站
        素材 = LanguageHelper.基本语言.素材
        工艺 = LanguageHelper.基本语言.工艺
        喷涂 = LanguageHelper.基本语言.喷涂
        设变幅度 = LanguageHelper.基本语言.设变幅度
        项目名 = LanguageHelper.基本语言.项目名
        物料号 = LanguageHelper.基本语言.物料号
        外购 = LanguageHelper.基本语言.外购
        来源 = LanguageHelper.基本语言.来源
        购入价 = LanguageHelper.基本语言.购入价
        型号 = LanguageHelper.基本语言.型号
        包装 = LanguageHelper.基本语言.包装
        部件分类 = LanguageHelper.基本语言.部件分类
        代号 = LanguageHelper.基本语言.代号
        名称 = LanguageHelper.基本语言.名称
        绘图日期 = LanguageHelper.基本语言.绘图日期
        制式 = LanguageHelper.基本语言.制式
        修订 = LanguageHelper.基本语言.修订
        公制 = LanguageHelper.基本语言.公制
        密度 = LanguageHelper.基本语言.密度
        体积 = LanguageHelper.基本语言.体积
        文件名 = LanguageHelper.基本语言.文件名
        文件夹名 = LanguageHelper.基本语言.文件夹名
        数量 = LanguageHelper.基本语言.数量
        评估值_更名用 = LanguageHelper.基本语言.评估值_更名用
        文件名的中文字符_添加用 = LanguageHelper.基本语言.文件名的中文字符_添加用
        切割清单项目名 = LanguageHelper.基本语言.切割清单项目名
        请选择有效行后重新执行 = LanguageHelper.基本语言.请选择有效行后重新执行
        系统属性不可删除 = LanguageHelper.基本语言.系统属性不可删除
        边界框长度 = LanguageHelper.基本语言.边界框长度
        边界框宽度 = LanguageHelper.基本语言.边界框宽度
        钣金厚度 = LanguageHelper.基本语言.钣金厚度
        边界框区域 = LanguageHelper.基本语言.边界框区域
        边界框区域空白 = LanguageHelper.基本语言.边界框区域空白
        切割长度外部 = LanguageHelper.基本语言.切割长度外部
        切割长度内部 = LanguageHelper.基本语言.切割长度内部
        切除 = LanguageHelper.基本语言.切除
        折弯 = LanguageHelper.基本语言.折弯
        折弯系数 = LanguageHelper.基本语言.折弯系数
        材料 = LanguageHelper.基本语言.材料
        质量 = LanguageHelper.基本语言.质量
        长度 = LanguageHelper.基本语言.长度
        总质量 = LanguageHelper.基本语言.总质量
        小计质量 = LanguageHelper.基本语言.小计质量
        小计长度 = LanguageHelper.基本语言.小计长度
        总长 = LanguageHelper.基本语言.总长
        同项目名 = LanguageHelper.基本语言.同项目名
        切割清单项目对应文件名 = LanguageHelper.基本语言.切割清单项目对应文件名
        零件数量 = LanguageHelper.基本语言.零件数量
        同名切割清单项目总数 = LanguageHelper.基本语言.同名切割清单项目总数
        说明 = LanguageHelper.基本语言.说明
        折弯半径 = LanguageHelper.基本语言.折弯半径
        表面处理 = LanguageHelper.基本语言.表面处理
        ' Cost总成本 and the cut-list labels after it are copied as independent strings. No value is
        ' computed from another.
        Cost总成本 = LanguageHelper.基本语言.Cost总成本
        切割清单注解 = LanguageHelper.基本语言.切割清单注解
        材质未指定 = LanguageHelper.基本语言.材质未指定
        按加工 = LanguageHelper.基本语言.按加工
        按焊接 = LanguageHelper.基本语言.按焊接
        成本 = LanguageHelper.基本语言.成本
        焊件数量 = LanguageHelper.基本语言.焊件数量
        下料长 = LanguageHelper.基本语言.下料长
        下料宽 = LanguageHelper.基本语言.下料宽
        钣金厚 = LanguageHelper.基本语言.钣金厚
        下料面积 = LanguageHelper.基本语言.下料面积
        实面积 = LanguageHelper.基本语言.实面积
        外切长 = LanguageHelper.基本语言.外切长
        内切长 = LanguageHelper.基本语言.内切长
        内切数 = LanguageHelper.基本语言.内切数
        折弯数 = LanguageHelper.基本语言.折弯数
        当前文件为装配类型提示 = LanguageHelper.基本语言.当前文件为装配类型提示
        当前文件为零件类型提示 = LanguageHelper.基本语言.当前文件为零件类型提示
        仅支持装配与零件 = LanguageHelper.基本语言.仅支持装配与零件
        仅支持零件与工程图 = LanguageHelper.基本语言.仅支持零件与工程图
        仅支持装配 = LanguageHelper.基本语言.仅支持装配
        仅支持工程图 = LanguageHelper.基本语言.仅支持工程图
        仅支持装配与工程图 = LanguageHelper.基本语言.仅支持装配与工程图
        仅支持TDO创建三视图多实体输出的工程图中的实体图纸 = LanguageHelper.基本语言.仅支持TDO创建三视图多实体输出的工程图中的实体图纸
        仅支持零件 = LanguageHelper.基本语言.仅支持零件
        该路径不存在 = LanguageHelper.基本语言.该路径不存在
        属性名 = LanguageHelper.基本语言.属性名
        新名称 = LanguageHelper.基本语言.新名称
        属性值 = LanguageHelper.基本语言.属性值
        请输入属性名 = LanguageHelper.基本语言.请输入属性名
        属性名与新名均须输入 = LanguageHelper.基本语言.属性名与新名均须输入
        ' Names containing version numbers, such as the two on these lines, are ordinary
        ' identifiers. The numbers carry no meaning for this code.
        SW2015及以后版本才有Treehouse = LanguageHelper.基本语言.SW2015及以后版本才有Treehouse
        SWTDO不支持SW2016以下版本 = LanguageHelper.基本语言.SWTDO不支持SW2016以下版本
        路径必选 = LanguageHelper.基本语言.路径必选
        是否包含下级路径为必选 = LanguageHelper.基本语言.是否包含下级路径为必选
        请选择导出类型 = LanguageHelper.基本语言.请选择导出类型
        工作区部件序号项目序号已锁定 = LanguageHelper.基本语言.工作区部件序号项目序号已锁定
        未锁定请使用系统初始化 = LanguageHelper.基本语言.未锁定请使用系统初始化
        请使用智能更名或取号系统更名 = LanguageHelper.基本语言.请使用智能更名或取号系统更名
        格式合法 = LanguageHelper.基本语言.格式合法
        请选择待编辑的项目打包或另存 = LanguageHelper.基本语言.请选择待编辑的项目打包或另存
        当前项目路径是 = LanguageHelper.基本语言.当前项目路径是
        点此可将部件打包至 = LanguageHelper.基本语言.点此可将部件打包至
        ' A few lines below, 清单名称务必请添加 is filled from the 基本语言 member 清单关键字务必请添加, not from a
        ' member with its own name. Renaming either side has to keep that pair together.
        SWTDO = LanguageHelper.基本语言.SWTDO
        初始化步骤 = LanguageHelper.基本语言.初始化步骤
        模板文件有缺失 = LanguageHelper.基本语言.模板文件有缺失
        请检查以下文件是否丢失 = LanguageHelper.基本语言.请检查以下文件是否丢失
        模板文件完整 = LanguageHelper.基本语言.模板文件完整
        检测数据库 = LanguageHelper.基本语言.检测数据库
        修复完成 = LanguageHelper.基本语言.修复完成
        提示已处于工作区 = LanguageHelper.基本语言.提示已处于工作区
        检测数据库提示 = LanguageHelper.基本语言.检测数据库提示
        件虚拟部件不受支持 = LanguageHelper.基本语言.件虚拟部件不受支持
        件压缩或轻量化部件不受支持 = LanguageHelper.基本语言.件压缩或轻量化部件不受支持
        件Toolbox不受支持 = LanguageHelper.基本语言.件Toolbox不受支持
        件非sw文件不受支持 = LanguageHelper.基本语言.件非sw文件不受支持
        星等轴测 = LanguageHelper.基本语言.星等轴测
        星前视 = LanguageHelper.基本语言.星前视
        清单名称务必请添加 = LanguageHelper.基本语言.清单关键字务必请添加
        要求代号属性唯一 = LanguageHelper.基本语言.要求代号属性唯一
        要求文件名具有代号 = LanguageHelper.基本语言.要求文件名具有代号
        要求部件要在工作区 = LanguageHelper.基本语言.要求部件要在工作区
        更新了 = LanguageHelper.基本语言.更新了
        条Prod生产清单数据 = LanguageHelper.基本语言.条Prod生产清单数据
        条Part部件数据 = LanguageHelper.基本语言.条Part部件数据
        提示没有项目目录没有Prod = LanguageHelper.基本语言.提示没有项目目录没有Prod
        ' SW类型文件不可添加 and the label messages after it are copied one per line. A missing source
        ' member breaks the build, not just one text.
        SW类型文件不可添加 = LanguageHelper.基本语言.SW类型文件不可添加
        代号不可为空 = LanguageHelper.基本语言.代号不可为空
        部件标签 = LanguageHelper.基本语言.部件标签
        请输入标签名称 = LanguageHelper.基本语言.请输入标签名称
        标签已存在 = LanguageHelper.基本语言.标签已存在
        标签未输入或不存在 = LanguageHelper.基本语言.标签未输入或不存在
        请输入变更说明 = LanguageHelper.基本语言.请输入变更说明
        不可使用以下符号 = LanguageHelper.基本语言.不可使用以下符号
        请添加文件再执行 = LanguageHelper.基本语言.请添加文件再执行
        请选择执行命令 = LanguageHelper.基本语言.请选择执行命令
        请选择路径 = LanguageHelper.基本语言.请选择路径
        不支持该方法 = LanguageHelper.基本语言.不支持该方法
        请输入名称 = LanguageHelper.基本语言.请输入名称
        请先选择工具 = LanguageHelper.基本语言.请先选择工具
        请检查工具路径是否存在 = LanguageHelper.基本语言.请检查工具路径是否存在
        应用对象必须 = LanguageHelper.基本语言.应用对象必须
        请选择类型 = LanguageHelper.基本语言.请选择类型
        仅记录不上传 = LanguageHelper.基本语言.仅记录不上传
        文件已复制到 = LanguageHelper.基本语言.文件已复制到
        可路径批处理的宏命令 = LanguageHelper.基本语言.可路径批处理的宏命令
        不可路径批处理的宏 = LanguageHelper.基本语言.不可路径批处理的宏
        指定宏文件不存在 = LanguageHelper.基本语言.指定宏文件不存在
        宏运行说明行1 = LanguageHelper.基本语言.宏运行说明行1
        宏运行说明行2 = LanguageHelper.基本语言.宏运行说明行2
        宏运行说明行3 = LanguageHelper.基本语言.宏运行说明行3
        宏运行说明行4 = LanguageHelper.基本语言.宏运行说明行4
        宏运行说明行5 = LanguageHelper.基本语言.宏运行说明行5
        本程序无反病毒防护功能 = LanguageHelper.基本语言.本程序无反病毒防护功能
        警告 = LanguageHelper.基本语言.警告
        请在SW中完成文件部署 = LanguageHelper.基本语言.请在SW中完成文件部署
        执行路径不存在 = LanguageHelper.基本语言.执行路径不存在
        路径批处理完成 = LanguageHelper.基本语言.路径批处理完成
        零件图 = LanguageHelper.基本语言.零件图
        装配图 = LanguageHelper.基本语言.装配图
        工程图 = LanguageHelper.基本语言.工程图
        零件和装配 = LanguageHelper.基本语言.零件和装配
        请先输入网址名称 = LanguageHelper.基本语言.请先输入网址名称
        请输入网址如 = LanguageHelper.基本语言.请输入网址如
        关键字务必请输入 = LanguageHelper.基本语言.关键字务必请输入
        未找到该文件或记录 = LanguageHelper.基本语言.未找到该文件或记录
        ' Prod系统的文件导出工具要求文件夹提示 starts the run of properties that carry a summary repeating their
        ' own name. Their assignments work like all the others.
        Prod系统的文件导出工具要求文件夹提示 = LanguageHelper.基本语言.Prod系统的文件导出工具要求文件夹提示
        请选择孔面 = LanguageHelper.基本语言.请选择孔面
        请选择钣金零件的面 = LanguageHelper.基本语言.请选择钣金零件的面
        请先启动SW = LanguageHelper.基本语言.请先启动SW
        请先启动SW并打开零件或装配 = LanguageHelper.基本语言.请先启动SW并打开零件或装配
        ' SW仅支持装配另存装配 and 本命令仅支持零件或装配另存 are read separately, so they may differ in wording without
        ' affecting each other.
        SW仅支持装配另存装配 = LanguageHelper.基本语言.SW仅支持装配另存装配
        本命令仅支持零件或装配另存 = LanguageHelper.基本语言.本命令仅支持零件或装配另存
        升版仅添加版本属性其他属性将保持原值 = LanguageHelper.基本语言.升版仅添加版本属性其他属性将保持原值
        仅标准格式文件支持升版更名 = LanguageHelper.基本语言.仅标准格式文件支持升版更名
        升级版本文件名将不被修改应知悉 = LanguageHelper.基本语言.升级版本文件名将不被修改应知悉
        请输入文件名 = LanguageHelper.基本语言.请输入文件名
        仅支持单选 = LanguageHelper.基本语言.仅支持单选
        是要对当前装配运行吗 = LanguageHelper.基本语言.是要对当前装配运行吗
        文件区分的输入要求 = LanguageHelper.基本语言.文件区分的输入要求
        成品 = LanguageHelper.基本语言.成品
        组件 = LanguageHelper.基本语言.组件
        采购 = LanguageHelper.基本语言.采购
        钣金 = LanguageHelper.基本语言.钣金
        加工 = LanguageHelper.基本语言.加工
        焊接 = LanguageHelper.基本语言.焊接
        注塑 = LanguageHelper.基本语言.注塑
        压铸 = LanguageHelper.基本语言.压铸
        打印 = LanguageHelper.基本语言.打印
        示意 = LanguageHelper.基本语言.示意
        通用 = LanguageHelper.基本语言.通用
        电气 = LanguageHelper.基本语言.电气
        气路 = LanguageHelper.基本语言.气路
        共享 = LanguageHelper.基本语言.共享
        仿真 = LanguageHelper.基本语言.仿真
        必须包括部件序号 = LanguageHelper.基本语言.必须包括部件序号
        紧固件 = LanguageHelper.基本语言.紧固件
        通过 = LanguageHelper.基本语言.通过
        不过 = LanguageHelper.基本语言.不过
        获取尺寸参数失败 = LanguageHelper.基本语言.获取尺寸参数失败
        件部件选中失败 = LanguageHelper.基本语言.件部件选中失败
        重复添加的部件被跳过 = LanguageHelper.基本语言.重复添加的部件被跳过
        请录入完整主参 = LanguageHelper.基本语言.请录入完整主参
        网络账户权限与当前TDO软件版本不匹配 = LanguageHelper.基本语言.网络账户权限与当前TDO软件版本不匹配
        还未配置网络请完成数据库网络后再次尝试 = LanguageHelper.基本语言.还未配置网络请完成数据库网络后再次尝试
        未选中单元格 = LanguageHelper.基本语言.未选中单元格
        存在重复的 = LanguageHelper.基本语言.存在重复的
        应先执行前一步校验 = LanguageHelper.基本语言.应先执行前一步校验
        禁止修改SW系统专属名词 = LanguageHelper.基本语言.禁止修改SW系统专属名词
        请先配置网络 = LanguageHelper.基本语言.请先配置网络
        方程尺寸所在部件不存在或被压缩无法校验 = LanguageHelper.基本语言.方程尺寸所在部件不存在或被压缩无法校验
        不存在该部件 = LanguageHelper.基本语言.不存在该部件
        压缩实例中被警告部件已存在于参数部件表必须移除 = LanguageHelper.基本语言.压缩实例中被警告部件已存在于参数部件表必须移除
        运算完成 = LanguageHelper.基本语言.运算完成
        未经运算 = LanguageHelper.基本语言.未经运算
        应用 = LanguageHelper.基本语言.应用
        运算 = LanguageHelper.基本语言.运算
        请输入管理密码 = LanguageHelper.基本语言.请输入管理密码
        密码 = LanguageHelper.基本语言.密码
        请再次输入密码 = LanguageHelper.基本语言.请再次输入密码
        ' Excel中无内容或与本装配并不配对 is copied like any message. Nothing in this constructor opens or
        ' reads a workbook.
        Excel中无内容或与本装配并不配对 = LanguageHelper.基本语言.Excel中无内容或与本装配并不配对
        没有已参数化部件 = LanguageHelper.基本语言.没有已参数化部件
        参数化系统Dgv列头_配置 = LanguageHelper.基本语言.参数化系统Dgv列头_配置
        参数化系统Dgv列头_多配置实例 = LanguageHelper.基本语言.参数化系统Dgv列头_多配置实例
        参数化系统Dgv列头_顶级路径 = LanguageHelper.基本语言.参数化系统Dgv列头_顶级路径
        输入1为压缩输入0为解压 = LanguageHelper.基本语言.输入1为压缩输入0为解压
        输入不一致请重新输入 = LanguageHelper.基本语言.输入不一致请重新输入
        根类目文件夹名 = LanguageHelper.基本语言.根类目文件夹名
        数学表达式URL = LanguageHelper.基本语言.数学表达式URL
        在线视频URL = LanguageHelper.基本语言.在线视频URL
        在线文档URL = LanguageHelper.基本语言.在线文档URL
        更新说明URL = LanguageHelper.基本语言.更新说明URL
        数模商城URL = LanguageHelper.基本语言.数模商城URL
        外挂市场URL = LanguageHelper.基本语言.外挂市场URL
        外挂系统在线文档URL = LanguageHelper.基本语言.外挂系统在线文档URL
        版本对比URL = LanguageHelper.基本语言.版本对比URL
        组队取号URL = LanguageHelper.基本语言.组队取号URL
        取号在线文档URL = LanguageHelper.基本语言.取号在线文档URL
        安装升级注意事项在线文档URL = LanguageHelper.基本语言.安装升级注意事项在线文档URL
        数据后台在线文档URL = LanguageHelper.基本语言.数据后台在线文档URL
        初始化操作在线文档URL = LanguageHelper.基本语言.初始化操作在线文档URL
        机械锁不可修改在线文档URL = LanguageHelper.基本语言.机械锁不可修改在线文档URL
        属性管理器在线文档URL = LanguageHelper.基本语言.属性管理器在线文档URL
        环境自检在线文档URL = LanguageHelper.基本语言.环境自检在线文档URL
        其他在线文档URL = LanguageHelper.基本语言.其他在线文档URL
        备份系统在线文档URL = LanguageHelper.基本语言.备份系统在线文档URL
        部件系统在线文档URL = LanguageHelper.基本语言.部件系统在线文档URL
        ' The URL lines copy strings only. Any Uri is built later by the reader, and nothing here
        ' checks whether the result is reachable.
        Prod在线文档URL = LanguageHelper.基本语言.Prod在线文档URL
        路径批处理在线文档URL = LanguageHelper.基本语言.路径批处理在线文档URL
        购买URL = LanguageHelper.基本语言.购买URL
        升级下载TDO1URL = LanguageHelper.基本语言.升级下载TDO1URL
        升级下载TDO2URL = LanguageHelper.基本语言.升级下载TDO2URL
        升级下载TDO3URL = LanguageHelper.基本语言.升级下载TDO3URL
        建议URL = LanguageHelper.基本语言.建议URL
        拓展包URL = LanguageHelper.基本语言.拓展包URL
        什么叫单机激活URL = LanguageHelper.基本语言.什么叫单机激活URL
        公告URL = LanguageHelper.基本语言.公告URL
        ' AI_kimi_URL and AI_wenxinyyiyan_URL are copied like every other link. The names are used
        ' exactly as declared.
        AI_kimi_URL = LanguageHelper.基本语言.AI_kimi_URL
        AI_wenxinyyiyan_URL = LanguageHelper.基本语言.AI_wenxinyyiyan_URL
        智能更名输出结果URL = LanguageHelper.基本语言.智能更名输出结果URL
        创建三视图在线文档URL = LanguageHelper.基本语言.创建三视图在线文档URL
        ' TDO辞典URL and the links after it continue the URL group. Each takes its own source
        ' member, with no shared base address.
        TDO辞典URL = LanguageHelper.基本语言.TDO辞典URL
        集成式与接口式的区别URL = LanguageHelper.基本语言.集成式与接口式的区别URL
        实体清单在线文档URL = LanguageHelper.基本语言.实体清单在线文档URL
        安装包URL = LanguageHelper.基本语言.安装包URL
        服务器列表URL = LanguageHelper.基本语言.服务器列表URL
        共享类库在线文档URL = LanguageHelper.基本语言.共享类库在线文档URL
        圆孔统计在线文档URL = LanguageHelper.基本语言.圆孔统计在线文档URL
        组队模块在线文档URL = LanguageHelper.基本语言.组队模块在线文档URL
        批处理PDF与DWG导出 = LanguageHelper.基本语言.批处理PDF与DWG导出
        批处理替换图框 = LanguageHelper.基本语言.批处理替换图框
        批处理工程图绘图标准 = LanguageHelper.基本语言.批处理工程图绘图标准
        批处理引用修复 = LanguageHelper.基本语言.批处理引用修复
        批处理智能更名 = LanguageHelper.基本语言.批处理智能更名
        批处理保存STEP = LanguageHelper.基本语言.批处理保存STEP
        批处理钣金展开 = LanguageHelper.基本语言.批处理钣金展开
        批处理部件入库 = LanguageHelper.基本语言.批处理部件入库
        批处理钣金排版工程图 = LanguageHelper.基本语言.批处理钣金排版工程图
        批处理部件绘图标准 = LanguageHelper.基本语言.批处理部件绘图标准
        批处理部件缩略图 = LanguageHelper.基本语言.批处理部件缩略图
        获取主板SN编码出错 = LanguageHelper.基本语言.获取主板SN编码出错
        获取CPUID出错 = LanguageHelper.基本语言.获取CPUID出错
        请查看操作引导 = LanguageHelper.基本语言.请查看操作引导
        请先保存数据来源到 = LanguageHelper.基本语言.请先保存数据来源到
        本地配置文件备份缺失 = LanguageHelper.基本语言.本地配置文件备份缺失
        代号7元素序列必须包含工号 = LanguageHelper.基本语言.代号7元素序列必须包含工号
        请先填写参数行 = LanguageHelper.基本语言.请先填写参数行
        描述 = LanguageHelper.基本语言.描述
        请选择类目 = LanguageHelper.基本语言.请选择类目
        记录类 = LanguageHelper.基本语言.记录类
        文件类 = LanguageHelper.基本语言.文件类
        圆孔规格数量必须添加 = LanguageHelper.基本语言.圆孔规格数量必须添加
        请输入数量 = LanguageHelper.基本语言.请输入数量
        请输入一个大于0的整数 = LanguageHelper.基本语言.请输入一个大于0的整数
        输入错误 = LanguageHelper.基本语言.输入错误
        ' SW系统清单与附件清单存在重复请移除重复再试 and the count and login texts after it are the last messages
        ' copied before the installation values.
        SW系统清单与附件清单存在重复请移除重复再试 = LanguageHelper.基本语言.SW系统清单与附件清单存在重复请移除重复再试
        已导出文件数量是 = LanguageHelper.基本语言.已导出文件数量是
        请从取号系统的设置中修改到单机取号否则应配置好服务器 = LanguageHelper.基本语言.请从取号系统的设置中修改到单机取号否则应配置好服务器
        查不到订单信息的联络方式将不做处理 = LanguageHelper.基本语言.查不到订单信息的联络方式将不做处理
        您已超过最大下载次数限制 = LanguageHelper.基本语言.您已超过最大下载次数限制
        注册成功您的手机验证码也是SWTDO登录密码 = LanguageHelper.基本语言.注册成功您的手机验证码也是SWTDO登录密码
        秒后重新发送 = LanguageHelper.基本语言.秒后重新发送
        获取验证码 = LanguageHelper.基本语言.获取验证码
        验证码不合法 = LanguageHelper.基本语言.验证码不合法
        邮箱地址不合法 = LanguageHelper.基本语言.邮箱地址不合法
        手机号码不合法 = LanguageHelper.基本语言.手机号码不合法
        防火墙为何报警URL = LanguageHelper.基本语言.防火墙为何报警URL
        验证码也是TDO登录密码 = LanguageHelper.基本语言.验证码也是TDO登录密码
        选型加速 = LanguageHelper.基本语言.选型加速
        ' SWTDO安装引导文件名 and 安装引导文本 are the final assignments. Once End Sub is reached, type
        ' initialization is complete, and later changes come only through the setters.
        SWTDO安装引导文件名 = LanguageHelper.基本语言.SWTDO安装引导文件名
        安装引导文本 = LanguageHelper.基本语言.安装引导文本
    End Sub
End Class
