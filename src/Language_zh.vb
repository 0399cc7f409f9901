' Holds the Chinese texts the program shows: messages, command labels and their descriptions,
' table captions, template and design-library paths, date patterns and web addresses, each as a
' String property. Callers read a text by its property name, so the name is the only key that ties
' a message to the code that shows it. The constructor writes a literal into each property it
' sets, going through that property's setter, so a new instance can be used without a separate
' loading step. Every property is Overridable. Partway down, the declarations change from
' auto-implemented form to an explicit Get, Set and private field, and reads and writes behave the
' same in both forms. Many values are fragments meant to sit next to a number, a name or a path,
' and many paths are relative tails that need a base folder in front of them.
Partial Public Class Language_zh

    ''' <summary>
    ''' Every member shown is a String auto-property with no logic behind it, so each stays Nothing
    ''' until something assigns it. Text read before loading is Nothing, not an empty string.
    ''' Callers reach each text only by the property name, so renaming one breaks every reference to
    ''' it. If the class is filled from JSON with Json.NET defaults, the name is also the key
    ''' matched in the data. An unmatched key is ignored there, so a renamed property simply stays
    ''' Nothing.
    ''' </summary>
    ''' <summary>
    ''' Every property here is an auto-implemented String with no initial value, so it reads Nothing
    ''' until something assigns it. Code that shows or joins these texts must allow for Nothing as
    ''' well as an empty string. Each is Overridable, so a derived class can supply its own text by
    ''' overriding the getter instead of assigning a value.
    ''' </summary>
    Public Overridable Property 请明日再试 As String
    Public Overridable Property 请重启 As String
    Public Overridable Property 请重启软件 As String
    Public Overridable Property 月付订单无法注册当前计算机 As String
    Public Overridable Property 发现新版本 As String
    Public Overridable Property 许可验证失败 As String
    Public Overridable Property 原始密码不能为空 As String
    Public Overridable Property 新密码不能为空 As String
    Public Overridable Property 两次密码输入不一致 As String
    Public Overridable Property 注册成功 As String
    Public Overridable Property 注册失败 As String
    Public Overridable Property 请重新登陆 As String
    Public Overridable Property 请勿重复 As String
    ''' <summary>
    ''' 项目卡标题 and 项目卡标题企业版 get the same literals that the constructor gives SWTDO and SWTDO企业版, but
    ''' each of the four has its own storage. Changing the product title in one of them leaves the
    ''' other three as they were, so keeping the titles consistent means editing all four.
    ''' </summary>
    Public Overridable Property 项目卡标题 As String
    Public Overridable Property 项目卡标题企业版 As String
    ''' <summary>
    ''' From here on, most feature names come as a pair: the name and a 说明 twin. The two are
    ''' independent strings, and nothing ties them together. Adding a feature name without its 说明
    ''' property leaves no description to read, and setting one never fills the other.
    ''' </summary>
    ''' <summary>
    ''' Most commands have two members: the bare name holds the command's label and the name ending
    ''' in 说明 holds its help text. Adding a command means adding both, spelled the same apart from
    ''' that suffix.
    ''' </summary>
    Public Overridable Property 快捷取号 As String
    Public Overridable Property 快捷取号说明 As String
    Public Overridable Property 随机着色 As String
    Public Overridable Property 随机着色说明 As String
    Public Overridable Property 部件加速 As String
    Public Overridable Property 部件加速说明 As String
    Public Overridable Property 工程图输出 As String
    Public Overridable Property 工程图输出说明 As String
    Public Overridable Property 创建三视图 As String
    Public Overridable Property 创建三视图说明 As String
    Public Overridable Property 钣金输出 As String
    Public Overridable Property 钣金输出说明 As String
    Public Overridable Property 数模输出 As String
    Public Overridable Property 数模输出说明 As String
    Public Overridable Property 部件系统 As String
    Public Overridable Property 部件系统说明 As String
    Public Overridable Property Prod中心 As String
    Public Overridable Property Prod中心说明 As String
    Public Overridable Property 备份系统 As String
    Public Overridable Property 备份系统说明 As String
    Public Overridable Property 替换图框 As String
    Public Overridable Property 替换图框说明 As String
    Public Overridable Property 绘图标准 As String
    Public Overridable Property 绘图标准说明 As String
    Public Overridable Property 属性管理器 As String
    Public Overridable Property 属性管理器说明 As String
    Public Overridable Property 属性格式化 As String
    Public Overridable Property 属性格式化说明 As String
    Public Overridable Property 代号序列化 As String
    Public Overridable Property 代号序列化说明 As String
    Public Overridable Property 自动更名 As String
    Public Overridable Property 自动更名说明 As String
    Public Overridable Property 取号系统 As String
    Public Overridable Property 取号系统说明 As String
    Public Overridable Property 外挂系统 As String
    Public Overridable Property 外挂系统说明 As String
    Public Overridable Property 打开路径 As String
    Public Overridable Property 打开路径说明 As String
    Public Overridable Property 路径批处理 As String
    Public Overridable Property 路径批处理说明 As String
    Public Overridable Property 环境自检 As String
    Public Overridable Property 环境自检说明 As String
    Public Overridable Property 引用修复 As String
    Public Overridable Property 引用修复说明 As String
    Public Overridable Property 智能AI As String
    Public Overridable Property 智能AI说明 As String
    Public Overridable Property 数模商城 As String
    Public Overridable Property 数模商城说明 As String
    Public Overridable Property 指导与激活 As String
    Public Overridable Property 指导与激活说明 As String
    Public Overridable Property 产品预设 As String
    Public Overridable Property 产品预设说明 As String
    Public Overridable Property 文件集标记 As String
    Public Overridable Property 文件集标记说明 As String
    Public Overridable Property 前端生成 As String
    Public Overridable Property 前端生成说明 As String
    ''' <summary>
    ''' 参数化关系式说明 is a 说明 member with no bare-name partner declared next to it, and the constructor
    ''' sets it to its own name. Code that walks the name and 说明 pairs must not assume that every 说明
    ''' entry has a partner.
    ''' </summary>
    Public Overridable Property 参数化关系式说明 As String
    Public Overridable Property 检入 As String
    Public Overridable Property 检入说明 As String
    Public Overridable Property 检出 As String
    Public Overridable Property 检出说明 As String
    Public Overridable Property 类库 As String
    Public Overridable Property 类库说明 As String

    Public Overridable Property 实体清单 As String
    Public Overridable Property 实体清单说明 As String
    Public Overridable Property 记事本 As String
    Public Overridable Property 记事本说明 As String

    ''' <summary>
    ''' SWTDO初始化, SWTDO企业版 and SWTDO数据库网络 have no 说明 twin, but 数据库网络 just below does have one.
    ''' SWTDO数据库网络 and 数据库网络 are separate properties, and the constructor gives them different
    ''' literals, one with the SWTDO prefix and one without.
    ''' </summary>
    Public Overridable Property SWTDO初始化 As String
    Public Overridable Property SWTDO企业版 As String
    Public Overridable Property SWTDO数据库网络 As String
    Public Overridable Property 数据库网络 As String
    Public Overridable Property 数据库网络说明 As String
    Public Overridable Property 模块注册 As String
    Public Overridable Property 模块注册说明 As String
    Public Overridable Property 系统初始化 As String
    Public Overridable Property 系统初始化说明 As String
    Public Overridable Property 数据后台 As String
    Public Overridable Property 数据后台说明 As String
    Public Overridable Property 圆孔统计 As String
    Public Overridable Property 圆孔统计说明 As String
    Public Overridable Property 注册 As String
    ''' <summary>
    ''' The value of 提示 ends in a colon, and the value of 注意 ends in a colon followed by a space. A
    ''' message appended directly after either one therefore needs no separator of its own. Trimming
    ''' these values would join the label and the message with no punctuation between them.
    ''' </summary>
    Public Overridable Property 提示 As String
    Public Overridable Property 本命令仅适用于装配和零件 As String
    Public Overridable Property 本命令仅适用于装配 As String
    Public Overridable Property 完成 As String
    Public Overridable Property 零件 As String
    Public Overridable Property 已写入剪贴板 As String
    Public Overridable Property 属性格式化对工程图说明 As String
    ''' <summary>
    ''' The question ends in a full-width question mark. The property holds only the words, so which
    ''' answer keeps the old value is decided by the dialog that shows it.
    ''' </summary>
    Public Overridable Property 如属性已存在值是否保留原值 As String

    ''' <summary>
    ''' 格式优先原则 is one value that holds two lines joined by vbCrLf. The numbered 提示行 sets keep one
    ''' line per property instead. Splitting this value at its line break gives exactly two parts.
    ''' </summary>
    Public Overridable Property 格式优先原则 As String
    Public Overridable Property 注意 As String
    ''' <summary>
    ''' Messages split over numbered 提示行 properties are separate values, not one multi-line string.
    ''' Nothing here joins them, orders them or checks that every line of a set was assigned. Any
    ''' code that builds the full message has to do that itself.
    ''' </summary>
    ''' <summary>
    ''' The message is split into one property per line, numbered by suffix, rather than held as one
    ''' multi-line string. Each line can be replaced on its own, and the number suffix is the only
    ''' thing that records their order.
    ''' </summary>
    Public Overridable Property 文件占用提示行1 As String
    ''' <summary>
    ''' 文件占用提示行2 finishes the sentence that 行1 begins and ends with a question. Showing 行2 without
    ''' 行1 leaves the question with no subject.
    ''' </summary>
    Public Overridable Property 文件占用提示行2 As String
    ''' <summary>
    ''' This set is numbered 行0 to 行6, while the 文件占用 and 初始化 sets start at 行1. The suffix is part
    ''' of the name callers use, so a new line must follow the numbering of its own set.
    ''' </summary>
    ''' <summary>
    ''' This group runs from 0 to 6, seven separate lines in all.
    ''' </summary>
    Public Overridable Property 更名失败提示行0 As String
    ''' <summary>
    ''' The texts of 行1 to 行6 each begin with their own digit and a full-width comma. The numbering
    ''' the user sees therefore comes from the values, not from the property suffix. Adding 行7 needs
    ''' both a new property and a text that starts with 7. 行0 stays the header, and its text starts
    ''' with a space.
    ''' </summary>
    Public Overridable Property 更名失败提示行1 As String
    Public Overridable Property 更名失败提示行2 As String
    Public Overridable Property 更名失败提示行3 As String
    Public Overridable Property 更名失败提示行4 As String
    Public Overridable Property 更名失败提示行5 As String
    Public Overridable Property 更名失败提示行6 As String

    ''' <summary>
    ''' 属性修改失败提示行0 starts with a space before 个部件, the same pattern as 更名失败提示行0. The space keeps a
    ''' count written just before it apart from the text, so 4 followed by this value reads as 4, a
    ''' space, then 个部件.
    ''' </summary>
    Public Overridable Property 属性修改失败提示行0 As String
    Public Overridable Property 属性修改失败提示行1 As String

    Public Overridable Property 本命令仅适用于工程图环境 As String
    Public Overridable Property 无工程图 As String
    Public Overridable Property 请校验模板完整性 As String
    Public Overridable Property 当前Windwos账户并非管理员组 As String
    Public Overridable Property 当前项目的SW文件夹路径不存在 As String
    Public Overridable Property 要关闭其他文档吗 As String
    Public Overridable Property 必须关闭所有文档才可执行 As String
    ''' <summary>
    ''' ISsheet判断 gets the same literal as 钣金, and 用钣金厚度属性判断是否钣金的判断词 gets the same literal as 钣金厚度.
    ''' Each pair is stored separately, so changing the label 钣金 does not change the word in
    ''' ISsheet判断, and the reverse is also true.
    ''' </summary>
    Public Overridable Property ISsheet判断 As String
    Public Overridable Property 用钣金厚度属性判断是否钣金的判断词 As String
    Public Overridable Property 网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 As String
    Public Overridable Property 当前项目文件夹内存在只读文件 As String
    Public Overridable Property 服务器接口无效 As String
    Public Overridable Property 零件多实体着色提示 As String
    ''' <summary>
    ''' SW设计库路径 and the 设计库 paths below all begin with a backslash and have no drive or base folder.
    ''' They are tails to be added to a root folder by plain string concatenation. Path.Combine
    ''' treats a second argument that starts with a backslash as rooted and returns it alone,
    ''' dropping the base. Joining through Path.Combine would therefore give a path from the current
    ''' drive's root.
    ''' </summary>
    Public Overridable Property SW设计库路径 As String
    ''' <summary>
    ''' OneFile路径 and the other file paths each write out the whole \SWTDODT prefix instead of
    ''' building on SW设计库路径. Moving the design-library root therefore means editing every one of
    ''' these literals, not only the first one.
    ''' </summary>
    Public Overridable Property OneFile路径 As String
    Public Overridable Property 设计库零件路径 As String
    '语言包中文
    Public Overridable Property 设计库装配路径 As String
    Public Overridable Property 设计库A4P路径 As String
    Public Overridable Property 设计库w文件模板路径 As String
    Public Overridable Property 设计库BOM路径 As String
    ''' <summary>
    ''' 设计库自定义属性文件路径 and 设计库z自定义属性文件路径 are both given the folder \SWTDODT\Custom Property Files.
    ''' They are still two properties, so changing one leaves the other pointing at the folder it
    ''' had before.
    ''' </summary>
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

    ''' <summary>
    ''' The value of Resources自定义属性文件夹路径 repeats the full text of Resources路径 and adds one more
    ''' segment. Concatenating the two would repeat the prefix, so each must be added to the same
    ''' base on its own. A change to the Resources folder name has to be made in both literals.
    ''' </summary>
    Public Overridable Property Resources路径 As String
    Public Overridable Property Resources自定义属性文件夹路径 As String

    ''' <summary>
    ''' The project folder names have no leading backslash and begin with a number and a dot, from 2
    ''' to 8. When the folders are listed by name, the leading digit keeps them in that order. A
    ''' single digit only orders correctly up to 9, so in plain text order a folder starting with
    ''' 10. would sort between 1. and 2.
    ''' </summary>
    Public Overridable Property 项目路径报价单 As String
    Public Overridable Property 项目路径开发资料 As String
    Public Overridable Property 项目路径照片 As String
    Public Overridable Property 项目路径设计参考 As String
    Public Overridable Property 项目路径其他文件 As String
    Public Overridable Property 项目路径报告 As String
    Public Overridable Property 项目路径专利 As String

    ''' <summary>
    ''' These template entries are file names with a leading backslash, relative to whatever folder
    ''' they are joined to. They line up with the design-library values: \SWTDODT\Document templates
    ''' from 设计库w文件模板路径 followed by the value of 零件DOT模板文件路径 gives exactly the value of 设计库零件路径.
    ''' 装配体DOT模板文件路径 and 设计库装配路径 line up the same way.
    ''' </summary>
    Public Overridable Property DWG映射模板文件路径 As String
    Public Overridable Property 零件DOT模板文件路径 As String
    Public Overridable Property 装配体DOT模板文件路径 As String
    Public Overridable Property 修订表模板文件路径 As String
    ''' <summary>
    ''' The four MEzbw_ entries differ in document kind and file extension: .drwprp, .wldprp,
    ''' .prtprp and .asmprp. Each is a separate property, so another document kind would need its
    ''' own entry.
    ''' </summary>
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
    ''' The text of 打包提示行1 contains a folder path with backslashes inside doubled quotes. In a VB
    ''' literal each doubled quote becomes one quote character, so the user sees the path inside
    ''' quotes.
    ''' </summary>
    Public Overridable Property 打包提示行1 As String
    Public Overridable Property 打包提示行2 As String
    Public Overridable Property 没有活动文档 As String
    Public Overridable Property 提示保存 As String
    ''' <summary>
    ''' 已打包到, 的配置 and 缺失代号无法入库 are pieces of sentences. The first ends where a path would follow.
    ''' The second begins where a name would come before it. The third opens with a full-width comma
    ''' so that it can come straight after a part code.
    ''' </summary>
    Public Overridable Property 已打包到 As String
    Public Overridable Property SW系统设置完成 As String
    Public Overridable Property 的配置 As String
    Public Overridable Property 缺失代号无法入库 As String
    ''' <summary>
    ''' These three identifiers contain a date-time pattern in their names. The identifier is only a
    ''' name, and the pattern actually applied is whatever string is assigned. Changing the value
    ''' leaves the name as it is, and the reverse is also true.
    ''' </summary>
    ''' <summary>
    ''' The date pattern in this name and the next two is only part of the identifier. The property
    ''' holds whatever string is assigned, and nothing here checks it against that pattern.
    ''' </summary>
    Public Overridable Property 文件名yyyyMMddHHmmss As String
    Public Overridable Property 数据库yyyyMMddHHmmss As String
    Public Overridable Property 短日期yyyyMMdd As String
    ''' <summary>
    ''' 邮件地址填写错误将无法接收登录密码 and 如无误请确定 read as a warning and then a confirmation. They are two
    ''' properties, so a dialog that shows both has to join them itself.
    ''' </summary>
    Public Overridable Property 邮件地址填写错误将无法接收登录密码 As String
    Public Overridable Property 如无误请确定 As String
    Public Overridable Property 邮件单号下单途径出错将造机器码错误应细致检查 As String
    Public Overridable Property 如新增模块注册 As String
    Public Overridable Property 提示激活 As String
    Public Overridable Property 提示使用Datacontrol激活 As String
    ''' <summary>
    ''' The value of 当前版本 ends with a space, so a version number added directly after it stays apart
    ''' from the label.
    ''' </summary>
    Public Overridable Property 当前版本 As String
    ''' <summary>
    ''' 断网提示 and 未连接网络 both start with the same phrase. 未连接网络 adds a clause about SW being blocked
    ''' from the network. Each caller shows whichever of the two it names.
    ''' </summary>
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
    ''' 实际导出文件数量为 and its 2, 3 and 4 variants are four distinct properties. The digit is part of the
    ''' name, not an index, so they cannot be walked in a loop without reflection. Names ending in
    ''' 为, 是 or 到 read as the first half of a sentence. Nothing in this class appends the count or
    ''' path that completes them.
    ''' </summary>
    ''' <summary>
    ''' These four properties are independent strings. The numeric suffix does not index anything,
    ''' so each variant must be set on its own.
    ''' </summary>
    Public Overridable Property 实际导出文件数量为 As String

    ''' <summary>
    ''' The text of 实际导出文件数量为2 starts with 件, and the text of 实际导出文件数量为4 starts with a space. Both
    ''' are placed to follow a number directly, so neither adds spacing of its own on that side.
    ''' </summary>
    Public Overridable Property 实际导出文件数量为2 As String

    Public Overridable Property 实际导出文件数量为3 As String

    Public Overridable Property 实际导出文件数量为4 As String

    Public Overridable Property 邮件发送成功 As String
    Public Overridable Property 邮件发送失败 As String
    Public Overridable Property 请先登录网络账号 As String
    Public Overridable Property 请输入问题或意见 As String

    Public Overridable Property 单机激活已完成请勿重复激活 As String
    Public Overridable Property 退出 As String
    ''' <summary>
    ''' 刹车 is a short label, while 左键刹车右键菜单 says what each mouse button does. The two are not
    ''' linked, so rewording the 刹车 action in one leaves the other using the old word.
    ''' </summary>
    Public Overridable Property 刹车 As String

    Public Overridable Property 批处理已强制中断 As String

    Public Overridable Property 左键刹车右键菜单 As String
    Public Overridable Property 自动备份运行中 As String

    ''' <summary>
    ''' Column captions for the plug-in table. Each caption is a separate property, so adding a
    ''' column means adding a property here as well as wherever the grid is built.
    ''' </summary>
    ''' <summary>
    ''' The column-caption properties are plain strings with no link to a column. Renaming one of
    ''' these properties does not rename any table column.
    ''' </summary>
    Public Overridable Property 外挂表字段_名称 As String
    ''' <summary>
    ''' The constructor fills each 外挂表字段 caption with the part of the property name after the
    ''' underscore. For example, 外挂表字段_名称 becomes 名称. 外挂表字段_说明 holds 说明, which is also the value of
    ''' the standalone 说明 property, but the two are stored separately.
    ''' </summary>
    Public Overridable Property 外挂表字段_对象 As String
    Public Overridable Property 外挂表字段_工具分类 As String
    Public Overridable Property 外挂表字段_模块名 As String
    Public Overridable Property 外挂表字段_说明 As String
    Public Overridable Property 外挂表字段_工具路径 As String
    Public Overridable Property 外挂表字段_类型 As String

    ''' <summary>
    ''' Prod表字段 captions and unprefixed 表字段 captions are declared together in one run. 表字段_代号,
    ''' 表字段_名称, 表字段_部件分类 and 表字段_配置 have no Prod prefix, so a caller that uses this run has to
    ''' handle both spellings.
    ''' </summary>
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

    ''' <summary>
    ''' 置顶展开面, 已钉住 and 已悬浮 have no 表字段 prefix, although they are declared between the table
    ''' captions. Where a declaration sits in this list has no effect on the class.
    ''' </summary>
    Public Overridable Property 置顶展开面 As String
    Public Overridable Property 已钉住 As String
    Public Overridable Property 已悬浮 As String
    ''' <summary>
    ''' The Part表字段 captions follow the same rule as the other tables: the value is the text after
    ''' the underscore. 备用1 and 备用2 are therefore shown as written, digit included.
    ''' </summary>
    Public Overridable Property Part表字段_更新时间 As String
    Public Overridable Property Part表字段_备用1 As String
    Public Overridable Property Part表字段_备用2 As String

    Public Overridable Property Part表字段_参数串 As String
    Public Overridable Property Part表字段_路径 As String

    Public Overridable Property Part表字段_已参数化 As String
    ''' <summary>
    ''' Each Parm caption holds the text after the Parm prefix. Parm配置 holds 配置, the same as 配置,
    ''' 表字段_配置 and 参数化系统Dgv列头_配置. Parm顶级路径 and Parm多配置实例 also match their 参数化系统Dgv列头 counterparts.
    ''' Changing the caption in one place leaves the others unchanged.
    ''' </summary>
    Public Overridable Property Parm顶级路径 As String
    Public Overridable Property Parm缩略图 As String
    Public Overridable Property Parm重命名 As String
    Public Overridable Property Parm增量 As String
    Public Overridable Property Parm下限 As String
    Public Overridable Property Parm上限 As String
    Public Overridable Property Parm尺寸名 As String
    Public Overridable Property Parm阵列 As String
    Public Overridable Property Parm尺寸值 As String
    Public Overridable Property Parm缩写 As String
    Public Overridable Property Parm图片路径 As String
    Public Overridable Property Parm配置 As String
    Public Overridable Property Parm方程式 As String
    Public Overridable Property Parm参数化部件 As String
    Public Overridable Property Parm可压缩实例 As String

    Public Overridable Property Parm多配置实例 As String
    ''' <summary>
    ''' 不符合增量指定推荐设置为 ends in a full-width colon, so a recommended value added straight after it
    ''' follows the colon. A value of 5 would read 推荐设置为：5.
    ''' </summary>
    Public Overridable Property 不符合增量指定推荐设置为 As String
    ''' <summary>
    ''' 这组是 记录在备份表中的. 其它参数可直接取 Part表 的 同名字段
    ''' </summary>
    Public Overridable Property 备份表字段_缩略图 As String
    ''' <summary>
    ''' 备份表字段_关键词 and 备份表字段_重要等级 each hold two Latin letters, unlike the Chinese captions around
    ''' them. These two columns therefore show abbreviations, not the words in their property names.
    ''' </summary>
    Public Overridable Property 备份表字段_关键词 As String
    Public Overridable Property 备份表字段_重要等级 As String
    Public Overridable Property 备份表字段_变更时间 As String
    Public Overridable Property 备份表字段_变更内容 As String
    Public Overridable Property 备份表字段_打包路径 As String
    Public Overridable Property 备份表字段_项目名称 As String
    Public Overridable Property 备份表字段_图片路径 As String
    Public Overridable Property 迁移后的项目仅可通过DataControl导出生产文件 As String
    ''' <summary>
    ''' The dgvcutlist字段 captions also equal the text after the underscore. 属性名 and 属性值 also exist
    ''' as standalone properties with the same literals, but each has its own storage.
    ''' </summary>
    Public Overridable Property dgvcutlist字段_部件路径 As String
    Public Overridable Property dgvcutlist字段_切割清单项目名 As String
    Public Overridable Property dgvcutlist字段_属性名 As String
    Public Overridable Property dgvcutlist字段_属性值 As String
    Public Overridable Property 未选择任何数据 As String
    Public Overridable Property 没有记录不能导出数据 As String
    Public Overridable Property 文件保存位置 As String
    Public Overridable Property 数据导出成功 As String
    Public Overridable Property 已删除条数提示 As String
    Public Overridable Property 文件不存在 As String
    Public Overridable Property 该路径备份已不存在 As String
    Public Overridable Property 激活校验失败 As String

    ''' <summary>
    ''' The text of 机器码已复制到剪贴板 contains a key combination inside doubled quotes, which the literal
    ''' turns into single quote characters.
    ''' </summary>
    Public Overridable Property 机器码已复制到剪贴板 As String
    Public Overridable Property 请输入用激活码 As String
    Public Overridable Property 激活码无效 As String

    ''' <summary>
    ''' 初始化提示行1 to 行3 are three separate sentences. 行2 lists menu steps joined by long dashes. A
    ''' similar step list, worded differently and joined by hyphens, is kept in 初始化步骤, so the two
    ''' have to be edited together to stay in agreement.
    ''' </summary>
    Public Overridable Property 初始化提示行1 As String
    Public Overridable Property 初始化提示行2 As String
    Public Overridable Property 初始化提示行3 As String

    Public Overridable Property 数据库初始化提示 As String
    Public Overridable Property 数据库初始化完成 As String
    ''' <summary>
    ''' The texts ending in 失败因为 or 完成并保存于 stop where a reason or a path is to be added, with no
    ''' trailing space or punctuation. 系统备份失败通知 ends with a space, so the same reason text placed
    ''' after it gets different spacing.
    ''' </summary>
    Public Overridable Property 数据库初始化失败因为 As String
    Public Overridable Property 数据导出完成并保存于 As String
    Public Overridable Property 数据导出失败因为 As String
    Public Overridable Property 数据库压缩完成 As String
    Public Overridable Property 数据库压缩失败因为 As String

    Public Overridable Property 提示单机激活许可备份失败 As String
    Public Overridable Property 提示用户信息备份失败 As String
    Public Overridable Property 重要 As String
    Public Overridable Property 提示数据库备份失败 As String
    Public Overridable Property 提示配置文件备份失败 As String

    Public Overridable Property 系统备份完成通知 As String
    Public Overridable Property 系统备份失败通知 As String
    Public Overridable Property 系统还原完成通知 As String
    Public Overridable Property 系统还原失败通知 As String
    Public Overridable Property 本命令不可独立运行 As String
    Public Overridable Property 未连接网络 As String
    Public Overridable Property 正在使用代理服务器 As String
    ''' <summary>
    ''' This identifier is written in half-width katakana followed by kanji, and 更新情報準備中 below also
    ''' uses Japanese forms. A reference typed with full-width kana or simplified Chinese characters
    ''' is a different identifier and will not bind to these.
    ''' </summary>
    ''' <summary>
    ''' Property names are public member names, this non-ASCII one included. Renaming any of them
    ''' breaks every caller that reads or sets it and every override declared with the old name.
    ''' </summary>
    Public Overridable Property ﾕｰｻﾞﾃﾞｰﾀ正確 As String
    ''' <summary>
    ''' 更新情報準備中 is given a Chinese sentence even though its name is in Japanese form. The identifier
    ''' and the text are independent of each other.
    ''' </summary>
    Public Overridable Property 更新情報準備中 As String
    Public Overridable Property 未检查到任何更新 As String
    ''' <summary>
    ''' Neither 该版本 nor 已是最新版本 has a space at either edge. Code that puts a version number between
    ''' them must add any spacing itself.
    ''' </summary>
    Public Overridable Property 该版本 As String
    Public Overridable Property 已是最新版本 As String

    ''' <summary>
    ''' 当前最新版本为 ends in an ASCII colon, not the full-width colons used in other texts. A value added
    ''' after it follows the colon directly.
    ''' </summary>
    Public Overridable Property 当前最新版本为 As String
    Public Overridable Property 即将下载 As String
    Public Overridable Property 下载完成 As String
    Public Overridable Property 更新完成 As String
    Public Overridable Property 如修改安装路径 As String
    ''' <summary>
    ''' 请先完成模块注册 and 请先完成模块预设置 differ only in the action they name. Both texts give the same
    ''' settings location, so moving that setting means editing both literals.
    ''' </summary>
    Public Overridable Property 请先完成模块注册 As String

    Public Overridable Property 请先完成模块预设置 As String

    Public Overridable Property 请查看禁用邮件列表 As String
    Public Overridable Property 提示删除SW设计库 As String
    ''' <summary>
    ''' 初始项目序号不可小于1 and 初始项目序号不可为0 describe overlapping conditions. A value of 0 breaks both rules,
    ''' while a negative value breaks only the first. Nothing here tests the number; these are only
    ''' the words a check can show.
    ''' </summary>
    Public Overridable Property 初始项目序号不可小于1 As String
    ''' <summary>
    ''' _法兰 and 空格法兰 differ only in their first character, an underscore or a space. That character
    ''' is the separator placed between a name and 法兰. Appending each one to a name such as A1 gives
    ''' A1_法兰 and A1 法兰.
    ''' </summary>
    Public Overridable Property _法兰 As String
    Public Overridable Property 空格法兰 As String
    Public Overridable Property 请输入设计者 As String
    Public Overridable Property 测试项目 As String
    Public Overridable Property 模板文件部署已完成 As String
    Public Overridable Property 机械锁已创建 As String
    Public Overridable Property 部署确认 As String

    Public Overridable Property 初始项目序号不可为0 As String
    Public Overridable Property 星参数必填 As String

    ''' <summary>
    ''' 部件初始序号应大于最大序号 and 项目初始序号应大于最大序号 differ only in their first two characters. A start number
    ''' equal to the current maximum, such as 50 against 50, does not meet 大于. The smallest value
    ''' that does is 51.
    ''' </summary>
    Public Overridable Property 部件初始序号应大于最大序号 As String
    Public Overridable Property 项目初始序号应大于最大序号 As String

    ''' <summary>
    ''' 反对C盘 and 建议DE盘 are questions with no question mark at the end. How a yes or no answer is
    ''' used depends on the dialog that shows them.
    ''' </summary>
    Public Overridable Property 反对C盘 As String
    Public Overridable Property 建议DE盘 As String
    Public Overridable Property 提示SY系统备份 As String
    Public Overridable Property 是否继续运行 As String
    Public Overridable Property 务请创建一个项目 As String

    Public Overridable Property 属性标签模板创建完成 As String
    Public Overridable Property 初始化已完成 As String
    Public Overridable Property 删除Locked As String

    Public Overridable Property 创建项目 As String
    Public Overridable Property 请输入待创建项目名称 As String
    Public Overridable Property 请输入部件名称 As String
    Public Overridable Property 该项目路径已存在 As String
    Public Overridable Property 已创建 As String
    Public Overridable Property 请先创建项目路径 As String
    Public Overridable Property 文件已经存在 As String
    Public Overridable Property 项目文件夹 As String

    Public Overridable Property 多个SW启动警告 As String

    Public Overridable Property SW文件夹Prod文件夹备份系统文件夹应不同 As String
    Public Overridable Property 请添加No1 As String
    Public Overridable Property 请检查文件区分格式 As String

    Public Overridable Property 请先处理失败文件 As String
    Public Overridable Property 请添加名称 As String
    Public Overridable Property Prod清单创建失败失败可能原因如下 As String
    Public Overridable Property 重复代号移除 As String
    Public Overridable Property 预定义 As String
    Public Overridable Property 计算值 As String

    Public Overridable Property 请通过筛选输入Prod清单名称 As String
    Public Overridable Property 无子元件被选中提示 As String
    Public Overridable Property 无子元件被选中是否将装配全部子元件保存为独立文件 As String
    Public Overridable Property 该部件为无附件记录 As String
    Public Overridable Property 请完成初始化过程 As String
    Public Overridable Property 当前文件路径是 As String
    Public Overridable Property 本命令仅支持第3 As String
    Public Overridable Property 本命令仅支持SW2019及以上版本 As String
    Public Overridable Property SW2018以下版本应谨慎使用 As String
    Public Overridable Property 缩略图并未删除 As String
    Public Overridable Property 备份文件并未删除 As String
    Public Overridable Property 数量大于1的部件不可刷新 As String
    ''' <summary>
    ''' 移动到Prod ends with a space and 件生产文件未经替换 starts with one, so each is meant to meet a number
    ''' or a path on that side. 移动了 also ends with a space, but 替换了 does not.
    ''' </summary>
    Public Overridable Property 移动到Prod As String
    Public Overridable Property 件生产文件未经替换 As String

    Public Overridable Property 是否清除Prod存储库外原文件 As String
    Public Overridable Property 移动了 As String
    Public Overridable Property 替换了 As String
    Public Overridable Property 在SW文件同级目录发现生产文件 As String
    Public Overridable Property 如果Prod存储库中已存在相同文件 As String

    ''' <summary>
    ''' 仅装配下可添加数量属性 shows the property name 数量 inside quotes, which come from doubled quotes in the
    ''' literal.
    ''' </summary>
    Public Overridable Property 仅装配下可添加数量属性 As String
    Public Overridable Property 属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 As String
    Public Overridable Property 不支持路径批处理赋予数量 As String
    Public Overridable Property Prodtools不建议添加属性数量 As String

    ''' <summary>
    ''' Each ProdTool_ value equals the text after the prefix. ProdTool_文件名 holds the same literal
    ''' as 文件名 and Prod表字段_文件名, but each of the three is set on its own.
    ''' </summary>
    Public Overridable Property 请输入占位位数 As String
    Public Overridable Property ProdTool_装配名 As String
    Public Overridable Property ProdTool_短日期 As String
    Public Overridable Property ProdTool_版本自定义 As String
    Public Overridable Property ProdTool_TDO项目名有扩展 As String
    Public Overridable Property ProdTool_TDO项目名 As String
    Public Overridable Property ProdTool_文件名 As String
    Public Overridable Property ProdTool_位限数 As String
    Public Overridable Property ProdTool_TDO代号 As String

    Public Overridable Property ProdTool_属性 As String
    Public Overridable Property ProdTool_自定义 As String
    Public Overridable Property ProdTool_自然数 As String
    Public Overridable Property ProdTool_层级 As String
    Public Overridable Property ProdTool_组件标记 As String
    Public Overridable Property ProdTool_零件标记 As String
    ''' <summary>
    ''' 扩展 and 工号 are single words. The 快捷取号说明 text names 扩展1 to 扩展4 and 工号 as parts of the composed
    ''' code, but this class declares only the bare 扩展.
    ''' </summary>
    Public Overridable Property 扩展 As String
    Public Overridable Property 工号 As String

    Public Overridable Property 部件序号 As String
    Public Overridable Property 请勿重复使用 As String
    Public Overridable Property 特征字符 As String
    Public Overridable Property 特征字符必填 As String
    Public Overridable Property 必须包括自然数或TDO代号 As String
    ''' <summary>
    ''' 请20位以内 gives a limit of 20 only in its text. Nothing in this class enforces a length, so the
    ''' check that shows this text decides what is counted toward the 20.
    ''' </summary>
    Public Overridable Property 请20位以内 As String
    Public Overridable Property 已保存 As String
    Public Overridable Property 已清除 As String
    Public Overridable Property 存在重复新名称 As String

    Public Overridable Property UAC设置提示 As String
    Public Overridable Property 打包目标路径不为空提示 As String
    Public Overridable Property 文件占用无法清除 As String
    Public Overridable Property 没有粉色待修改属性 As String

    Public Overridable Property 属性修改完成前禁止排序 As String
    Public Overridable Property 不可为空 As String
    ''' <summary>
    ''' 需要切割清单信息yesnocancel and 需要切割清单信息yesno share their first sentence. The cancel variant adds
    ''' what happens when the user chooses 否. The suffix of each name matches the number of choices
    ''' its text describes, three or two.
    ''' </summary>
    Public Overridable Property 需要切割清单信息yesnocancel As String
    Public Overridable Property 需要切割清单信息yesno As String
    Public Overridable Property 本命令要求工程图与部件同名要求部件与工程图在同级目录下 As String
    Public Overridable Property 没有多实体可以提取信息 As String

    Public Overridable Property 批量模式将删除所有已经存在的同名工程图 As String
    Public Overridable Property 请完成切割清单属性修改再做输出 As String
    ''' <summary>
    ''' 文件名插入到Description begins with 0 and a full-width comma, like the 批处理 entries, so it reads as
    ''' an item in a numbered list even though it is declared apart from them.
    ''' </summary>
    Public Overridable Property 文件名插入到Description As String
    Public Overridable Property 在零件中是否存在对应的切割清单项目名 As String

    Public Overridable Property 改写切割清单项目名不可修改其他 As String
    ''' <summary>
    ''' 设计树下的错误节点选择提示 ends with the whole sentence that is also held in 装配下暂不支持多选切割清单. That phrase
    ''' therefore appears in two literals and has to be changed in both.
    ''' </summary>
    Public Overridable Property 设计树下的错误节点选择提示 As String
    Public Overridable Property 装配下暂不支持多选切割清单 As String
    Public Overridable Property 项目统计使用要求 As String
    Public Overridable Property 与SW文件同名的文件无需添加 As String
    Public Overridable Property 请勿重复添加相同附件 As String
    Public Overridable Property 附件表还未加入SW系统表 As String
    Public Overridable Property 请先做项目统计 As String
    Public Overridable Property 统计状态不可使用 As String
    Public Overridable Property 属性名请勿包含冒号 As String
    Public Overridable Property 仅支持此路径下的文件 As String
    Public Overridable Property 请检查是否有无后缀文件 As String
    Public Overridable Property 同名工程图已更新 As String
    Public Overridable Property 路径批处理不支持添加数量 As String
    Public Overridable Property 不支持TDOF2重命名 As String
    Public Overridable Property 属性管理器添加数量 As String
    Public Overridable Property 打开失败 As String
    Public Overridable Property 存在非TDOcnv标准格式 As String
    ''' <summary>
    ''' 存在文件区分避让, 只读文件被跳过 and 部分文件无法获取缩略图 each end with a space, so a count added next stays apart
    ''' from the text. For example, 3 after the second one reads 只读文件被跳过 3.
    ''' </summary>
    Public Overridable Property 存在文件区分避让 As String
    Public Overridable Property 只读文件被跳过 As String
    Public Overridable Property 部分文件无法获取缩略图 As String
    Public Overridable Property 请检查该文件切割清单属性因无法通过表达式提取属性值 As String

    Public Overridable Property 无焊件可输出 As String
    Public Overridable Property 不符合执行条件未执行 As String
    Public Overridable Property 请勿重复添加相同尺寸 As String
    Public Overridable Property 必须给参数尺寸命名 As String
    Public Overridable Property 无代号不可入库 As String
    ''' <summary>
    ''' These captions repeat texts held elsewhere. 尺寸名, 尺寸值 and 缩略图 match Parm尺寸名, Parm尺寸值 and
    ''' Parm缩略图. 图片路径 matches Parm图片路径 and 备份表字段_图片路径.
    ''' </summary>
    Public Overridable Property 勾选 As String

    Public Overridable Property 尺寸名 As String
    Public Overridable Property 尺寸值 As String
    Public Overridable Property 尺寸备注 As String
    Public Overridable Property 主参 As String
    Public Overridable Property 缩略图 As String
    Public Overridable Property 图片路径 As String
    Public Overridable Property 仅允许数字 As String

    Public Overridable Property 请检查邮件已输入的激活码长度不够 As String
    Public Overridable Property 配置文件保存成功请重启软件 As String

    Public Overridable Property 如对顶级装配运行请取消选中 As String
    Public Overridable Property 应注意检查数量等属性 As String
    Public Overridable Property 代号属性将根据预设批量赋予 As String
    Public Overridable Property Prod刷新警告 As String

    Public Overridable Property 请选择切割清单项目对应文件名 As String
    ''' <summary>
    ''' 切割清单项目名同名图纸不存在 and its 提示 variant differ by the word 部分. The bare one reports that the
    ''' drawing does not exist, while the 提示 variant says that some drawings are not there.
    ''' </summary>
    Public Overridable Property 切割清单项目名同名图纸不存在 As String
    Public Overridable Property 切割清单项目名同名图纸不存在提示 As String
    Public Overridable Property 工程图不存在提示 As String
    Public Overridable Property 部件不存在提示 As String
    Public Overridable Property 单机激活许可导入失败提示 As String
    Public Overridable Property 用户信息导入失败提示 As String
    Public Overridable Property 用户机器码ID导入失败提示 As String

    ''' <summary>
    ''' The license certificate content is split into 行0 to 行2, and the same joining rule applies.
    ''' If any of the three is left unassigned, the assembled text is shorter and no error is
    ''' raised.
    ''' </summary>
    ''' <summary>
    ''' The numbered lines are three independent properties rather than a list. A further line would
    ''' need its own property, and the numbering is by name only.
    ''' </summary>
    Public Overridable Property 许可证明文件内容行0 As String
    Public Overridable Property 许可证明文件内容行1 As String
    ''' <summary>
    ''' The text of 许可证明文件内容行2 itself contains two vbCrLf breaks. 行0, 行1 and 行2 together therefore
    ''' make five lines of text, not three.
    ''' </summary>
    Public Overridable Property 许可证明文件内容行2 As String

    Public Overridable Property 机器码获取存在问题 As String
    Public Overridable Property 统计表 As String
    Public Overridable Property 属性调整表 As String
    Public Overridable Property 无切割清单可统计 As String
    Public Overridable Property 请先完成切割清单格式化 As String
    Public Overridable Property 属性集群 As String
    Public Overridable Property 正确的低版本部件引用使用提示 As String
    Public Overridable Property 没有待修复黄色标记部件 As String
    Public Overridable Property 备份部件将全部设置为只读知悉 As String
    Public Overridable Property 应知悉当前设定为组队模式 As String

    Public Overridable Property 发现Prod中存在上述旧版文件是否覆盖 As String
    Public Overridable Property 是否删除根目录输出文件 As String
    Public Overridable Property 请仅使用本命令导出模板 As String
    ''' <summary>
    ''' 选型加速Excel模板 and 紧固件Excel模板 are labels for two workbooks. 选型加速 on its own is a separate
    ''' property with the shorter text.
    ''' </summary>
    Public Overridable Property 选型加速Excel模板 As String
    Public Overridable Property 紧固件Excel模板 As String
    Public Overridable Property 输入有误请重新输入 As String
    Public Overridable Property 请输入下单邮件地址 As String

    ''' <summary>
    ''' 默认配置名 holds 默认, a configuration name. It is not the caption word 配置 that the 配置 property
    ''' holds below.
    ''' </summary>
    Public Overridable Property 默认配置名 As String
    '发布部分
    Public Overridable Property 文件区分 As String
    Public Overridable Property 版本 As String
    Public Overridable Property 配置 As String
    Public Overridable Property 表面积 As String
    Public Overridable Property 创建时间 As String
    Public Overridable Property 最终保存 As String

    Public Overridable Property 设计者 As String
    Public Overridable Property 制图者 As String
    Public Overridable Property 公司 As String
    Public Overridable Property 网站 As String
    Public Overridable Property 素材 As String
    Public Overridable Property 工艺 As String
    Public Overridable Property 喷涂 As String
    Public Overridable Property 设变幅度 As String
    Public Overridable Property 项目名 As String
    Public Overridable Property 物料号 As String
    Public Overridable Property 外购 As String
    Public Overridable Property 来源 As String
    Public Overridable Property 购入价 As String
    Public Overridable Property 型号 As String
    Public Overridable Property 包装 As String

    Public Overridable Property 部件分类 As String
    Public Overridable Property 代号 As String
    Public Overridable Property 名称 As String
    Public Overridable Property 绘图日期 As String
    Public Overridable Property 制式 As String
    Public Overridable Property 修订 As String
    Public Overridable Property 公制 As String
    Public Overridable Property 密度 As String
    Public Overridable Property 体积 As String
    Public Overridable Property 文件名 As String
    Public Overridable Property 文件夹名 As String
    Public Overridable Property 数量 As String
    ''' <summary>
    ''' 评估值_更名用 and 文件名的中文字符_添加用 keep the underscore in their text as well as in their name, so a
    ''' label built from them shows the underscore.
    ''' </summary>
    Public Overridable Property 评估值_更名用 As String
    Public Overridable Property 文件名的中文字符_添加用 As String
    Public Overridable Property 切割清单项目名 As String
    Public Overridable Property 请选择有效行后重新执行 As String

    Public Overridable Property 系统属性不可删除 As String
    '在切割清单添加里
    Public Overridable Property 边界框长度 As String
    Public Overridable Property 边界框宽度 As String
    Public Overridable Property 钣金厚度 As String
    Public Overridable Property 边界框区域 As String
    Public Overridable Property 边界框区域空白 As String
    Public Overridable Property 切割长度外部 As String
    Public Overridable Property 切割长度内部 As String
    Public Overridable Property 切除 As String
    Public Overridable Property 折弯 As String
    Public Overridable Property 折弯系数 As String
    Public Overridable Property 材料 As String

    Public Overridable Property 质量 As String
    Public Overridable Property 长度 As String
    Public Overridable Property 总质量 As String
    Public Overridable Property 小计质量 As String
    Public Overridable Property 小计长度 As String
    Public Overridable Property 总长 As String
    Public Overridable Property 同项目名 As String
    Public Overridable Property 切割清单项目对应文件名 As String
    Public Overridable Property 零件数量 As String
    Public Overridable Property 同名切割清单项目总数 As String
    Public Overridable Property 说明 As String
    Public Overridable Property 折弯半径 As String
    Public Overridable Property 表面处理 As String
    ''' <summary>
    ''' Cost总成本 holds Cost-总成本 with a hyphen. 材质未指定, 按加工 and 按焊接 hold text inside angle brackets. A
    ''' comparison against any of these must include the brackets or the hyphen exactly.
    ''' </summary>
    Public Overridable Property Cost总成本 As String
    Public Overridable Property 切割清单注解 As String
    Public Overridable Property 材质未指定 As String
    Public Overridable Property 按加工 As String
    Public Overridable Property 按焊接 As String
    Public Overridable Property 成本 As String
    ''' <summary>
    ''' 焊件数量 to 折弯数 are short column words. 钣金厚 is a shorter form than 钣金厚度 above, and the two hold
    ''' different texts.
    ''' </summary>
    Public Overridable Property 焊件数量 As String
    Public Overridable Property 下料长 As String
    Public Overridable Property 下料宽 As String
    Public Overridable Property 钣金厚 As String
    Public Overridable Property 下料面积 As String
    Public Overridable Property 实面积 As String
    Public Overridable Property 外切长 As String
    Public Overridable Property 内切长 As String
    Public Overridable Property 内切数 As String
    Public Overridable Property 折弯数 As String

    ''' <summary>
    ''' 当前文件为装配类型提示 and 当前文件为零件类型提示 are mirror-image questions about a document type that does not
    ''' match the 文件区分 choice. Neither text ends with a question mark.
    ''' </summary>
    Public Overridable Property 当前文件为装配类型提示 As String
    Public Overridable Property 当前文件为零件类型提示 As String
    ''' <summary>
    ''' Each 仅支持 text names one allowed combination of document kinds as its own property. A command
    ''' that accepts a new combination needs a new property and a new literal.
    ''' </summary>
    Public Overridable Property 仅支持装配与零件 As String
    Public Overridable Property 仅支持零件与工程图 As String
    Public Overridable Property 仅支持装配 As String
    Public Overridable Property 仅支持装配与工程图 As String
    Public Overridable Property 仅支持工程图 As String
    Public Overridable Property 仅支持TDO创建三视图多实体输出的工程图中的实体图纸 As String
    Public Overridable Property 仅支持零件 As String
    Public Overridable Property 该路径不存在 As String

    '批量更名窗体
    Public Overridable Property 属性名 As String
    Public Overridable Property 新名称 As String
    Public Overridable Property 属性值 As String

    ''' <summary>
    ''' 请输入属性名 and 属性名与新名均须输入 end with the same instruction about removing the row with a
    ''' right-click. Changing that instruction means editing both literals.
    ''' </summary>
    Public Overridable Property 请输入属性名 As String
    Public Overridable Property 属性名与新名均须输入 As String

    ''' <summary>
    ''' In SWTDO不支持SW2016以下版本, the name says below 2016 and the text says 2015 or lower, which is
    ''' the same cut-off. SW2015及以后版本才有Treehouse sets its own separate limit in its text.
    ''' </summary>
    Public Overridable Property SW2015及以后版本才有Treehouse As String
    Public Overridable Property SWTDO不支持SW2016以下版本 As String

    Public Overridable Property 路径必选 As String
    Public Overridable Property 是否包含下级路径为必选 As String
    Public Overridable Property 请选择导出类型 As String
    ''' <summary>
    ''' 工作区部件序号项目序号已锁定 and 未锁定请使用系统初始化 are the locked and unlocked outcomes of one status. They are
    ''' two properties with nothing linking them.
    ''' </summary>
    Public Overridable Property 工作区部件序号项目序号已锁定 As String
    Public Overridable Property 未锁定请使用系统初始化 As String
    Public Overridable Property 请使用智能更名或取号系统更名 As String
    Public Overridable Property 格式合法 As String
    Public Overridable Property 请选择待编辑的项目打包或另存 As String

    ''' <summary>
    ''' 当前项目路径是 is given 当前项目SW文件路径是, a longer text than its name. 当前文件路径是 above holds a value equal
    ''' to its name.
    ''' </summary>
    Public Overridable Property 当前项目路径是 As String

    ''' <summary>
    ''' 点此可将部件打包至 ends with 至, where a destination is to follow, with no space.
    ''' </summary>
    Public Overridable Property 点此可将部件打包至 As String

    ''' <summary>
    ''' A bare SWTDO inside this class refers to this property. The namespace is MireTro, so the
    ''' two names do not collide.
    ''' </summary>
    Public Overridable Property SWTDO As String
    ''' <summary>
    ''' 初始化步骤 and 检测数据库 are both menu paths joined by hyphens. They share their first four steps and
    ''' differ only in the last, 文件部署 or 数据后台. Splitting either at the hyphens gives five parts.
    ''' </summary>
    Public Overridable Property 初始化步骤 As String
    Public Overridable Property 模板文件有缺失 As String
    Public Overridable Property 请检查以下文件是否丢失 As String
    Public Overridable Property 模板文件完整 As String
    Public Overridable Property 检测数据库 As String
    Public Overridable Property 修复完成 As String
    Public Overridable Property 提示已处于工作区 As String
    Public Overridable Property 检测数据库提示 As String
    ''' <summary>
    ''' 件虚拟部件不受支持 starts directly with 件, while the three 件 texts after it start with a space. A
    ''' count of 2 in front therefore gives 2件虚拟部件不受支持 for the first and 2 件压缩或轻量化部件不受支持 for the
    ''' second.
    ''' </summary>
    Public Overridable Property 件虚拟部件不受支持 As String
    Public Overridable Property 件压缩或轻量化部件不受支持 As String
    Public Overridable Property 件Toolbox不受支持 As String
    Public Overridable Property 件非sw文件不受支持 As String

    ''' <summary>
    ''' 星等轴测 and 星前视 hold an asterisk before the view word. The asterisk is part of the stored text,
    ''' so any lookup by these values must include it.
    ''' </summary>
    Public Overridable Property 星等轴测 As String
    Public Overridable Property 星前视 As String

    Public Overridable Property 清单关键字务必请添加 As String
    ''' <summary>
    ''' 要求代号属性唯一, 要求文件名具有代号 and 要求部件要在工作区 each end with 重新入库, the instruction to follow once the
    ''' problem is fixed. They describe three separate conditions, one per property.
    ''' </summary>
    Public Overridable Property 要求代号属性唯一 As String
    Public Overridable Property 要求文件名具有代号 As String
    ''' <summary>
    ''' From here on, properties are written with an explicit Get, Set and private field instead of
    ''' the auto-implemented form, and reads and writes behave the same. VB names an auto-property's
    ''' hidden field with a leading underscore. A field such as _要求部件要在工作区 can therefore only exist
    ''' next to this expanded form. Turning the property back into an auto-property while the field
    ''' remains causes a name clash.
    ''' </summary>
    Public Overridable Property 要求部件要在工作区 As String
        Get
            Return Me._要求部件要在工作区
        End Get
        Set(ByVal value As String)
            Me._要求部件要在工作区 = value
        End Set
    End Property
    ''' <summary>
    ''' _要求部件要在工作区 is the only storage for the property above it. The constructor's assignment goes
    ''' through the Overridable setter, so a derived class that overrides that setter can stop the
    ''' value from ever reaching this field.
    ''' </summary>
    Private _要求部件要在工作区 As String

    ''' <summary>
    ''' 更新了 ends with a space, and 条Prod生产清单数据 and 条Part部件数据 start with one, so a count fits between
    ''' them. 更新了, then 12, then 条Prod生产清单数据 reads 更新了 12 条Prod生产清单数据.
    ''' </summary>
    Public Overridable Property 更新了 As String
        Get
            Return Me._更新了
        End Get
        Set(ByVal value As String)
            Me._更新了 = value
        End Set
    End Property
    Private _更新了 As String
    Public Overridable Property 条Prod生产清单数据 As String
        Get
            Return Me._条Prod生产清单数据
        End Get
        Set(ByVal value As String)
            Me._条Prod生产清单数据 = value
        End Set
    End Property
    Private _条Prod生产清单数据 As String
    Public Overridable Property 条Part部件数据 As String
        Get
            Return Me._条Part部件数据
        End Get
        Set(ByVal value As String)
            Me._条Part部件数据 = value
        End Set
    End Property
    Private _条Part部件数据 As String
    Public Overridable Property 提示没有项目目录没有Prod As String
        Get
            Return Me._提示没有项目目录没有Prod
        End Get
        Set(ByVal value As String)
            Me._提示没有项目目录没有Prod = value
        End Set
    End Property
    Private _提示没有项目目录没有Prod As String
    ''' <summary>
    ''' The texts of SW类型文件不可添加 and 代号不可为空 each include an instruction that goes beyond what their
    ''' names say: files can only be read through the system, and a code must be added.
    ''' </summary>
    Public Overridable Property SW类型文件不可添加 As String
        Get
            Return Me._SW类型文件不可添加
        End Get
        Set(ByVal value As String)
            Me._SW类型文件不可添加 = value
        End Set
    End Property
    Private _SW类型文件不可添加 As String
    Public Overridable Property 代号不可为空 As String
        Get
            Return Me._代号不可为空
        End Get
        Set(ByVal value As String)
            Me._代号不可为空 = value
        End Set
    End Property
    Private _代号不可为空 As String

    ''' <summary>
    ''' 标签未输入或不存在 is one text for both an empty input and an unknown label. From this text alone the
    ''' user cannot tell which of the two happened.
    ''' </summary>
    Public Overridable Property 部件标签 As String
        Get
            Return Me._部件标签
        End Get
        Set(ByVal value As String)
            Me._部件标签 = value
        End Set
    End Property
    Private _部件标签 As String
    Public Overridable Property 请输入标签名称 As String
        Get
            Return Me._请输入标签名称
        End Get
        Set(ByVal value As String)
            Me._请输入标签名称 = value
        End Set
    End Property
    Private _请输入标签名称 As String
    Public Overridable Property 标签已存在 As String
        Get
            Return Me._标签已存在
        End Get
        Set(ByVal value As String)
            Me._标签已存在 = value
        End Set
    End Property
    Private _标签已存在 As String
    Public Overridable Property 标签未输入或不存在 As String
        Get
            Return Me._标签未输入或不存在
        End Get
        Set(ByVal value As String)
            Me._标签未输入或不存在 = value
        End Set
    End Property
    Private _标签未输入或不存在 As String

    Public Overridable Property 请输入变更说明 As String
        Get
            Return Me._请输入变更说明
        End Get
        Set(ByVal value As String)
            Me._请输入变更说明 = value
        End Set
    End Property
    Private _请输入变更说明 As String
    ''' <summary>
    ''' 不可使用以下符号 ends at 符号 with no colon or space. The forbidden characters are not part of the
    ''' value and must be added by the code that shows it.
    ''' </summary>
    Public Overridable Property 不可使用以下符号 As String
        Get
            Return Me._不可使用以下符号
        End Get
        Set(ByVal value As String)
            Me._不可使用以下符号 = value
        End Set
    End Property
    Private _不可使用以下符号 As String
    Public Overridable Property 请添加文件再执行 As String
        Get
            Return Me._请添加文件再执行
        End Get
        Set(ByVal value As String)
            Me._请添加文件再执行 = value
        End Set
    End Property
    Private _请添加文件再执行 As String

    Public Overridable Property 请选择执行命令 As String
        Get
            Return Me._请选择执行命令
        End Get
        Set(ByVal value As String)
            Me._请选择执行命令 = value
        End Set
    End Property
    Private _请选择执行命令 As String
    Public Overridable Property 请选择路径 As String
        Get
            Return Me._请选择路径
        End Get
        Set(ByVal value As String)
            Me._请选择路径 = value
        End Set
    End Property
    Private _请选择路径 As String
    Public Overridable Property 不支持该方法 As String
        Get
            Return Me._不支持该方法
        End Get
        Set(ByVal value As String)
            Me._不支持该方法 = value
        End Set
    End Property
    Private _不支持该方法 As String
    Public Overridable Property 请输入名称 As String
        Get
            Return Me._请输入名称
        End Get
        Set(ByVal value As String)
            Me._请输入名称 = value
        End Set
    End Property
    Private _请输入名称 As String
    Public Overridable Property 请先选择工具 As String
        Get
            Return Me._请先选择工具
        End Get
        Set(ByVal value As String)
            Me._请先选择工具 = value
        End Set
    End Property
    Private _请先选择工具 As String
    Public Overridable Property 请检查工具路径是否存在 As String
        Get
            Return Me._请检查工具路径是否存在
        End Get
        Set(ByVal value As String)
            Me._请检查工具路径是否存在 = value
        End Set
    End Property
    Private _请检查工具路径是否存在 As String
    Public Overridable Property 应用对象必须 As String
        Get
            Return Me._应用对象必须
        End Get
        Set(ByVal value As String)
            Me._应用对象必须 = value
        End Set
    End Property
    Private _应用对象必须 As String
    Public Overridable Property 请选择类型 As String
        Get
            Return Me._请选择类型
        End Get
        Set(ByVal value As String)
            Me._请选择类型 = value
        End Set
    End Property
    Private _请选择类型 As String
    ''' <summary>
    ''' The text of 仅记录不上传 names the macro folder, so it assumes that folder name.
    ''' </summary>
    Public Overridable Property 仅记录不上传 As String
        Get
            Return Me._仅记录不上传
        End Get
        Set(ByVal value As String)
            Me._仅记录不上传 = value
        End Set
    End Property
    Private _仅记录不上传 As String
    ''' <summary>
    ''' 文件已复制到 ends with 到 and has no trailing space, so a destination path added next follows it
    ''' directly.
    ''' </summary>
    Public Overridable Property 文件已复制到 As String
        Get
            Return Me._文件已复制到
        End Get
        Set(ByVal value As String)
            Me._文件已复制到 = value
        End Set
    End Property
    Private _文件已复制到 As String
    ''' <summary>
    ''' The text of 可路径批处理的宏命令 repeats the whole of 应用对象必须 after its own opening clause. The two
    ''' literals are separate, so a change to that instruction has to be made in both.
    ''' </summary>
    Public Overridable Property 可路径批处理的宏命令 As String
        Get
            Return Me._可路径批处理的宏命令
        End Get
        Set(ByVal value As String)
            Me._可路径批处理的宏命令 = value
        End Set
    End Property
    Private _可路径批处理的宏命令 As String

    Public Overridable Property 不可路径批处理的宏 As String
        Get
            Return Me._不可路径批处理的宏
        End Get
        Set(ByVal value As String)
            Me._不可路径批处理的宏 = value
        End Set
    End Property
    Private _不可路径批处理的宏 As String
    Public Overridable Property 指定宏文件不存在 As String
        Get
            Return Me._指定宏文件不存在
        End Get
        Set(ByVal value As String)
            Me._指定宏文件不存在 = value
        End Set
    End Property
    Private _指定宏文件不存在 As String

    ''' <summary>
    ''' The macro run notes are numbered 行1 to 行5, and the same joining rule applies. Any added line
    ''' must continue the sequence, because callers name each line directly.
    ''' </summary>
    ''' <summary>
    ''' The five 宏运行说明行 entries are separate strings, not one multi-line value. Each is stored and
    ''' returned on its own, so replacing one leaves the other four unchanged. Nothing here joins
    ''' them or adds line breaks.
    ''' </summary>
    Public Overridable Property 宏运行说明行1 As String
        Get
            Return Me._宏运行说明行1
        End Get
        Set(ByVal value As String)
            Me._宏运行说明行1 = value
        End Set
    End Property
    Private _宏运行说明行1 As String
    ''' <summary>
    ''' 宏运行说明行2 to 行4 start with the digits 1 to 3, so the number the user sees is one less than the
    ''' property suffix. 行2 shows 1, 行4 shows 3, and 行1 and 行5 carry no number.
    ''' </summary>
    Public Overridable Property 宏运行说明行2 As String
        Get
            Return Me._宏运行说明行2
        End Get
        Set(ByVal value As String)
            Me._宏运行说明行2 = value
        End Set
    End Property
    Private _宏运行说明行2 As String
    Public Overridable Property 宏运行说明行3 As String
        Get
            Return Me._宏运行说明行3
        End Get
        Set(ByVal value As String)
            Me._宏运行说明行3 = value
        End Set
    End Property
    Private _宏运行说明行3 As String
    Public Overridable Property 宏运行说明行4 As String
        Get
            Return Me._宏运行说明行4
        End Get
        Set(ByVal value As String)
            Me._宏运行说明行4 = value
        End Set
    End Property
    Private _宏运行说明行4 As String
    Public Overridable Property 宏运行说明行5 As String
        Get
            Return Me._宏运行说明行5
        End Get
        Set(ByVal value As String)
            Me._宏运行说明行5 = value
        End Set
    End Property
    Private _宏运行说明行5 As String
    Public Overridable Property 本程序无反病毒防护功能 As String
        Get
            Return Me._本程序无反病毒防护功能
        End Get
        Set(ByVal value As String)
            Me._本程序无反病毒防护功能 = value
        End Set
    End Property
    Private _本程序无反病毒防护功能 As String
    Public Overridable Property 警告 As String
        Get
            Return Me._警告
        End Get
        Set(ByVal value As String)
            Me._警告 = value
        End Set
    End Property
    Private _警告 As String
    Public Overridable Property 请在SW中完成文件部署 As String
        Get
            Return Me._请在SW中完成文件部署
        End Get
        Set(ByVal value As String)
            Me._请在SW中完成文件部署 = value
        End Set
    End Property
    Private _请在SW中完成文件部署 As String
    Public Overridable Property 执行路径不存在 As String
        Get
            Return Me._执行路径不存在
        End Get
        Set(ByVal value As String)
            Me._执行路径不存在 = value
        End Set
    End Property
    Private _执行路径不存在 As String
    Public Overridable Property 路径批处理完成 As String
        Get
            Return Me._路径批处理完成
        End Get
        Set(ByVal value As String)
            Me._路径批处理完成 = value
        End Set
    End Property
    Private _路径批处理完成 As String
    ''' <summary>
    ''' 零件图, 装配图, 工程图 and 零件和装配 are labels for kinds of document. 零件 above holds a shorter label for
    ''' parts and is a separate property.
    ''' </summary>
    Public Overridable Property 零件图 As String
        Get
            Return Me._零件图
        End Get
        Set(ByVal value As String)
            Me._零件图 = value
        End Set
    End Property
    Private _零件图 As String
    Public Overridable Property 装配图 As String
        Get
            Return Me._装配图
        End Get
        Set(ByVal value As String)
            Me._装配图 = value
        End Set
    End Property
    Private _装配图 As String
    Public Overridable Property 工程图 As String
        Get
            Return Me._工程图
        End Get
        Set(ByVal value As String)
            Me._工程图 = value
        End Set
    End Property
    Private _工程图 As String
    Public Overridable Property 零件和装配 As String
        Get
            Return Me._零件和装配
        End Get
        Set(ByVal value As String)
            Me._零件和装配 = value
        End Set
    End Property
    Private _零件和装配 As String
    ''' <summary>
    ''' 请先输入网址名称 and 请输入网址如 each contain an example inside doubled quotes, which the user sees as
    ''' ordinary quote marks around the example.
    ''' </summary>
    Public Overridable Property 请先输入网址名称 As String
        Get
            Return Me._请先输入网址名称
        End Get
        Set(ByVal value As String)
            Me._请先输入网址名称 = value
        End Set
    End Property
    Private _请先输入网址名称 As String
    Public Overridable Property 请输入网址如 As String
        Get
            Return Me._请输入网址如
        End Get
        Set(ByVal value As String)
            Me._请输入网址如 = value
        End Set
    End Property
    Private _请输入网址如 As String
    Public Overridable Property 关键字务必请输入 As String
        Get
            Return Me._关键字务必请输入
        End Get
        Set(ByVal value As String)
            Me._关键字务必请输入 = value
        End Set
    End Property
    Private _关键字务必请输入 As String
    Public Overridable Property 未找到该文件或记录 As String
        Get
            Return Me._未找到该文件或记录
        End Get
        Set(ByVal value As String)
            Me._未找到该文件或记录 = value
        End Set
    End Property
    Private _未找到该文件或记录 As String
    Public Overridable Property Prod系统的文件导出工具要求文件夹提示 As String
        Get
            Return Me._Prod系统的文件导出工具要求文件夹提示
        End Get
        Set(ByVal value As String)
            Me._Prod系统的文件导出工具要求文件夹提示 = value
        End Set
    End Property
    Private _Prod系统的文件导出工具要求文件夹提示 As String

    Public Overridable Property 请选择孔面 As String
        Get
            Return Me._请选择孔面
        End Get
        Set(ByVal value As String)
            Me._请选择孔面 = value
        End Set
    End Property
    Private _请选择孔面 As String
    Public Overridable Property 请选择钣金零件的面 As String
        Get
            Return Me._请选择钣金零件的面
        End Get
        Set(ByVal value As String)
            Me._请选择钣金零件的面 = value
        End Set
    End Property
    Private _请选择钣金零件的面 As String
    ''' <summary>
    ''' 请先启动SW and 请先启动SW并打开零件或装配 are separate texts. The longer one adds the requirement that a
    ''' part or assembly is open.
    ''' </summary>
    Public Overridable Property 请先启动SW As String
        Get
            Return Me._请先启动SW
        End Get
        Set(ByVal value As String)
            Me._请先启动SW = value
        End Set
    End Property
    Private _请先启动SW As String
    Public Overridable Property 请先启动SW并打开零件或装配 As String
        Get
            Return Me._请先启动SW并打开零件或装配
        End Get
        Set(ByVal value As String)
            Me._请先启动SW并打开零件或装配 = value
        End Set
    End Property
    Private _请先启动SW并打开零件或装配 As String

    Public Overridable Property SW仅支持装配另存装配 As String
        Get
            Return Me._SW仅支持装配另存装配
        End Get
        Set(ByVal value As String)
            Me._SW仅支持装配另存装配 = value
        End Set
    End Property
    Private _SW仅支持装配另存装配 As String
    Public Overridable Property 本命令仅支持零件或装配另存 As String
        Get
            Return Me._本命令仅支持零件或装配另存
        End Get
        Set(ByVal value As String)
            Me._本命令仅支持零件或装配另存 = value
        End Set
    End Property
    Private _本命令仅支持零件或装配另存 As String
    ''' <summary>
    ''' The three 升版 texts describe one operation from different sides: only the version property is
    ''' added, only standard-format files qualify, and the file name is not changed.
    ''' </summary>
    Public Overridable Property 升版仅添加版本属性其他属性将保持原值 As String
        Get
            Return Me._升版仅添加版本属性其他属性将保持原值
        End Get
        Set(ByVal value As String)
            Me._升版仅添加版本属性其他属性将保持原值 = value
        End Set
    End Property
    Private _升版仅添加版本属性其他属性将保持原值 As String
    Public Overridable Property 仅标准格式文件支持升版更名 As String
        Get
            Return Me._仅标准格式文件支持升版更名
        End Get
        Set(ByVal value As String)
            Me._仅标准格式文件支持升版更名 = value
        End Set
    End Property
    Private _仅标准格式文件支持升版更名 As String
    Public Overridable Property 升级版本文件名将不被修改应知悉 As String
        Get
            Return Me._升级版本文件名将不被修改应知悉
        End Get
        Set(ByVal value As String)
            Me._升级版本文件名将不被修改应知悉 = value
        End Set
    End Property
    Private _升级版本文件名将不被修改应知悉 As String
    Public Overridable Property 请输入文件名 As String
        Get
            Return Me._请输入文件名
        End Get
        Set(ByVal value As String)
            Me._请输入文件名 = value
        End Set
    End Property
    Private _请输入文件名 As String
    Public Overridable Property 仅支持单选 As String
        Get
            Return Me._仅支持单选
        End Get
        Set(ByVal value As String)
            Me._仅支持单选 = value
        End Set
    End Property
    Private _仅支持单选 As String
    ''' <summary>
    ''' 是要对当前装配运行吗 has its full-width question mark in the middle, followed by a clause explaining
    ''' that no child part is selected.
    ''' </summary>
    Public Overridable Property 是要对当前装配运行吗 As String
        Get
            Return Me._是要对当前装配运行吗
        End Get
        Set(ByVal value As String)
            Me._是要对当前装配运行吗 = value
        End Set
    End Property
    Private _是要对当前装配运行吗 As String

    ''' <summary>
    ''' 文件区分的输入要求 gives the category entry format as a category, a vertical bar, then an
    ''' abbreviation, with 加工|J as its sample. Splitting that sample at the bar gives 加工 and J, and
    ''' 加工 is also the value of the 加工 property below.
    ''' </summary>
    Public Overridable Property 文件区分的输入要求 As String
        Get
            Return Me._文件区分的输入要求
        End Get
        Set(ByVal value As String)
            Me._文件区分的输入要求 = value
        End Set
    End Property
    Private _文件区分的输入要求 As String
    ''' <summary>
    ''' 成品 through 仿真 are category words, and each equals its property name. They are separate
    ''' properties, not a list, so adding a category needs both a property here and an assignment in
    ''' the constructor.
    ''' </summary>
    Public Overridable Property 成品 As String
        Get
            Return Me._成品
        End Get
        Set(ByVal value As String)
            Me._成品 = value
        End Set
    End Property
    Private _成品 As String
    Public Overridable Property 组件 As String
        Get
            Return Me._组件
        End Get
        Set(ByVal value As String)
            Me._组件 = value
        End Set
    End Property
    Private _组件 As String
    Public Overridable Property 采购 As String
        Get
            Return Me._采购
        End Get
        Set(ByVal value As String)
            Me._采购 = value
        End Set
    End Property
    Private _采购 As String
    Public Overridable Property 钣金 As String
        Get
            Return Me._钣金
        End Get
        Set(ByVal value As String)
            Me._钣金 = value
        End Set
    End Property
    Private _钣金 As String
    Public Overridable Property 加工 As String
        Get
            Return Me._加工
        End Get
        Set(ByVal value As String)
            Me._加工 = value
        End Set
    End Property
    Private _加工 As String
    Public Overridable Property 焊接 As String
        Get
            Return Me._焊接
        End Get
        Set(ByVal value As String)
            Me._焊接 = value
        End Set
    End Property
    Private _焊接 As String
    Public Overridable Property 注塑 As String
        Get
            Return Me._注塑
        End Get
        Set(ByVal value As String)
            Me._注塑 = value
        End Set
    End Property
    Private _注塑 As String
    Public Overridable Property 压铸 As String
        Get
            Return Me._压铸
        End Get
        Set(ByVal value As String)
            Me._压铸 = value
        End Set
    End Property
    Private _压铸 As String
    Public Overridable Property 打印 As String
        Get
            Return Me._打印
        End Get
        Set(ByVal value As String)
            Me._打印 = value
        End Set
    End Property
    Private _打印 As String
    Public Overridable Property 示意 As String
        Get
            Return Me._示意
        End Get
        Set(ByVal value As String)
            Me._示意 = value
        End Set
    End Property
    Private _示意 As String
    Public Overridable Property 通用 As String
        Get
            Return Me._通用
        End Get
        Set(ByVal value As String)
            Me._通用 = value
        End Set
    End Property
    Private _通用 As String
    Public Overridable Property 电气 As String
        Get
            Return Me._电气
        End Get
        Set(ByVal value As String)
            Me._电气 = value
        End Set
    End Property
    Private _电气 As String
    Public Overridable Property 气路 As String
        Get
            Return Me._气路
        End Get
        Set(ByVal value As String)
            Me._气路 = value
        End Set
    End Property
    Private _气路 As String
    Public Overridable Property 共享 As String
        Get
            Return Me._共享
        End Get
        Set(ByVal value As String)
            Me._共享 = value
        End Set
    End Property
    Private _共享 As String
    Public Overridable Property 仿真 As String
        Get
            Return Me._仿真
        End Get
        Set(ByVal value As String)
            Me._仿真 = value
        End Set
    End Property
    Private _仿真 As String

    ''' <summary>
    ''' 必须包括部件序号 and 必须包括自然数或TDO代号 state separate requirements. Each check shows only the text it
    ''' names.
    ''' </summary>
    Public Overridable Property 必须包括部件序号 As String
        Get
            Return Me._必须包括部件序号
        End Get
        Set(ByVal value As String)
            Me._必须包括部件序号 = value
        End Set
    End Property
    Private _必须包括部件序号 As String
    Public Overridable Property 紧固件 As String
        Get
            Return Me._紧固件
        End Get
        Set(ByVal value As String)
            Me._紧固件 = value
        End Set
    End Property
    Private _紧固件 As String

    ''' <summary>
    ''' 通过 and 不过 are a pass and fail pair of labels, and each holds its own name as text.
    ''' </summary>
    Public Overridable Property 通过 As String
        Get
            Return Me._通过
        End Get
        Set(ByVal value As String)
            Me._通过 = value
        End Set
    End Property
    Private _通过 As String
    Public Overridable Property 不过 As String
        Get
            Return Me._不过
        End Get
        Set(ByVal value As String)
            Me._不过 = value
        End Set
    End Property
    Private _不过 As String
    Public Overridable Property 获取尺寸参数失败 As String
        Get
            Return Me._获取尺寸参数失败
        End Get
        Set(ByVal value As String)
            Me._获取尺寸参数失败 = value
        End Set
    End Property
    Private _获取尺寸参数失败 As String
    ''' <summary>
    ''' 件部件选中失败 begins with a space before 件, in the same style as the other texts that start with 件
    ''' and follow a count.
    ''' </summary>
    Public Overridable Property 件部件选中失败 As String
        Get
            Return Me._件部件选中失败
        End Get
        Set(ByVal value As String)
            Me._件部件选中失败 = value
        End Set
    End Property
    Private _件部件选中失败 As String

    Public Overridable Property 重复添加的部件被跳过 As String
        Get
            Return Me._重复添加的部件被跳过
        End Get
        Set(ByVal value As String)
            Me._重复添加的部件被跳过 = value
        End Set
    End Property
    Private _重复添加的部件被跳过 As String
    Public Overridable Property 请录入完整主参 As String
        Get
            Return Me._请录入完整主参
        End Get
        Set(ByVal value As String)
            Me._请录入完整主参 = value
        End Set
    End Property
    Private _请录入完整主参 As String

    Public Overridable Property 网络账户权限与当前TDO软件版本不匹配 As String
        Get
            Return Me._网络账户权限与当前TDO软件版本不匹配
        End Get
        Set(ByVal value As String)
            Me._网络账户权限与当前TDO软件版本不匹配 = value
        End Set
    End Property
    Private _网络账户权限与当前TDO软件版本不匹配 As String
    ''' <summary>
    ''' 还未配置网络请完成数据库网络后再次尝试 and 请先配置网络 ask for the same setup but each names a different place to do
    ''' it. Each caller chooses one.
    ''' </summary>
    Public Overridable Property 还未配置网络请完成数据库网络后再次尝试 As String
        Get
            Return Me._还未配置网络请完成数据库网络后再次尝试
        End Get
        Set(ByVal value As String)
            Me._还未配置网络请完成数据库网络后再次尝试 = value
        End Set
    End Property
    Private _还未配置网络请完成数据库网络后再次尝试 As String
    Public Overridable Property 未选中单元格 As String
        Get
            Return Me._未选中单元格
        End Get
        Set(ByVal value As String)
            Me._未选中单元格 = value
        End Set
    End Property
    Private _未选中单元格 As String
    Public Overridable Property 存在重复的 As String
        Get
            Return Me._存在重复的
        End Get
        Set(ByVal value As String)
            Me._存在重复的 = value
        End Set
    End Property
    Private _存在重复的 As String
    Public Overridable Property 应先执行前一步校验 As String
        Get
            Return Me._应先执行前一步校验
        End Get
        Set(ByVal value As String)
            Me._应先执行前一步校验 = value
        End Set
    End Property
    Private _应先执行前一步校验 As String

    Public Overridable Property 禁止修改SW系统专属名词 As String
        Get
            Return Me._禁止修改SW系统专属名词
        End Get
        Set(ByVal value As String)
            Me._禁止修改SW系统专属名词 = value
        End Set
    End Property
    Private _禁止修改SW系统专属名词 As String
    Public Overridable Property 请先配置网络 As String
        Get
            Return Me._请先配置网络
        End Get
        Set(ByVal value As String)
            Me._请先配置网络 = value
        End Set
    End Property
    Private _请先配置网络 As String
    Public Overridable Property 方程尺寸所在部件不存在或被压缩无法校验 As String
        Get
            Return Me._方程尺寸所在部件不存在或被压缩无法校验
        End Get
        Set(ByVal value As String)
            Me._方程尺寸所在部件不存在或被压缩无法校验 = value
        End Set
    End Property
    Private _方程尺寸所在部件不存在或被压缩无法校验 As String
    Public Overridable Property 不存在该部件 As String
        Get
            Return Me._不存在该部件
        End Get
        Set(ByVal value As String)
            Me._不存在该部件 = value
        End Set
    End Property
    Private _不存在该部件 As String
    Public Overridable Property 压缩实例中被警告部件已存在于参数部件表必须移除 As String
        Get
            Return Me._压缩实例中被警告部件已存在于参数部件表必须移除
        End Get
        Set(ByVal value As String)
            Me._压缩实例中被警告部件已存在于参数部件表必须移除 = value
        End Set
    End Property
    Private _压缩实例中被警告部件已存在于参数部件表必须移除 As String

    ''' <summary>
    ''' 运算完成 and 未经运算 are a pair of status texts, while 应用 and 运算 are short action labels. Each of
    ''' the four holds its own value.
    ''' </summary>
    Public Overridable Property 运算完成 As String
        Get
            Return Me._运算完成
        End Get
        Set(ByVal value As String)
            Me._运算完成 = value
        End Set
    End Property
    Private _运算完成 As String
    Public Overridable Property 未经运算 As String
        Get
            Return Me._未经运算
        End Get
        Set(ByVal value As String)
            Me._未经运算 = value
        End Set
    End Property
    Private _未经运算 As String
    Public Overridable Property 应用 As String
        Get
            Return Me._应用
        End Get
        Set(ByVal value As String)
            Me._应用 = value
        End Set
    End Property
    Private _应用 As String
    Public Overridable Property 运算 As String
        Get
            Return Me._运算
        End Get
        Set(ByVal value As String)
            Me._运算 = value
        End Set
    End Property
    Private _运算 As String

    ''' <summary>
    ''' 请输入管理密码, 密码 and 请再次输入密码 are prompts only and hold no password value. 两次密码输入不一致 and
    ''' 输入不一致请重新输入 are two different texts for a mismatch.
    ''' </summary>
    Public Overridable Property 请输入管理密码 As String
        Get
            Return Me._请输入管理密码
        End Get
        Set(ByVal value As String)
            Me._请输入管理密码 = value
        End Set
    End Property
    Private _请输入管理密码 As String
    Public Overridable Property 密码 As String
        Get
            Return Me._密码
        End Get
        Set(ByVal value As String)
            Me._密码 = value
        End Set
    End Property
    Private _密码 As String
    Public Overridable Property 请再次输入密码 As String
        Get
            Return Me._请再次输入密码
        End Get
        Set(ByVal value As String)
            Me._请再次输入密码 = value
        End Set
    End Property
    Private _请再次输入密码 As String

    Public Overridable Property Excel中无内容或与本装配并不配对 As String
        Get
            Return Me._Excel中无内容或与本装配并不配对
        End Get
        Set(ByVal value As String)
            Me._Excel中无内容或与本装配并不配对 = value
        End Set
    End Property
    Private _Excel中无内容或与本装配并不配对 As String
    Public Overridable Property 没有已参数化部件 As String
        Get
            Return Me._没有已参数化部件
        End Get
        Set(ByVal value As String)
            Me._没有已参数化部件 = value
        End Set
    End Property
    Private _没有已参数化部件 As String

    ''' <summary>
    ''' These grid header captions are separate from the Parm and Part表字段_ captions above, even
    ''' where the wording matches. Each grid uses whichever property it names.
    ''' </summary>
    ''' <summary>
    ''' The three 参数化系统Dgv列头 entries only store header text. Assigning a new value updates what
    ''' later reads return and nothing else. Any grid column already built from the old text is not
    ''' changed by the setter.
    ''' </summary>
    Public Overridable Property 参数化系统Dgv列头_配置 As String
        Get
            Return Me._参数化系统Dgv列头_配置
        End Get
        Set(ByVal value As String)
            Me._参数化系统Dgv列头_配置 = value
        End Set
    End Property
    Private _参数化系统Dgv列头_配置 As String
    Public Overridable Property 参数化系统Dgv列头_多配置实例 As String
        Get
            Return Me._参数化系统Dgv列头_多配置实例
        End Get
        Set(ByVal value As String)
            Me._参数化系统Dgv列头_多配置实例 = value
        End Set
    End Property
    Private _参数化系统Dgv列头_多配置实例 As String
    Public Overridable Property 参数化系统Dgv列头_顶级路径 As String
        Get
            Return Me._参数化系统Dgv列头_顶级路径
        End Get
        Set(ByVal value As String)
            Me._参数化系统Dgv列头_顶级路径 = value
        End Set
    End Property
    Private _参数化系统Dgv列头_顶级路径 As String
    ''' <summary>
    ''' 输入1为压缩输入0为解压 explains a numeric choice in text only: 1 means compress and 0 means
    ''' decompress. Nothing here reads or checks the number, so the code that asks for it has to
    ''' handle any other digit.
    ''' </summary>
    Public Overridable Property 输入1为压缩输入0为解压 As String
        Get
            Return Me._输入1为压缩输入0为解压
        End Get
        Set(ByVal value As String)
            Me._输入1为压缩输入0为解压 = value
        End Set
    End Property
    Private _输入1为压缩输入0为解压 As String
    Public Overridable Property 输入不一致请重新输入 As String
        Get
            Return Me._输入不一致请重新输入
        End Get
        Set(ByVal value As String)
            Me._输入不一致请重新输入 = value
        End Set
    End Property
    Private _输入不一致请重新输入 As String
    Public Overridable Property 根类目文件夹名 As String
        Get
            Return Me._根类目文件夹名
        End Get
        Set(ByVal value As String)
            Me._根类目文件夹名 = value
        End Set
    End Property
    Private _根类目文件夹名 As String

    ''' <summary>
    ''' URL properties are String, not Uri. Nothing checks the format on assignment, and a malformed
    ''' value or Nothing appears only where the link is opened.
    ''' </summary>
    ''' <summary>
    ''' The URL entries from here to the end of the class are kept as plain strings, not as Uri
    ''' values. The setter accepts empty, relative or malformed text and the getter returns it as
    ''' is, so the code that opens a link has to handle a value that does not parse.
    ''' </summary>
    Public Overridable Property 数学表达式URL As String
        Get
            Return Me._数学表达式URL
        End Get
        Set(ByVal value As String)
            Me._数学表达式URL = value
        End Set
    End Property
    Private _数学表达式URL As String
    Public Overridable Property 在线视频URL As String
        Get
            Return Me._在线视频URL
        End Get
        Set(ByVal value As String)
            Me._在线视频URL = value
        End Set
    End Property
    Private _在线视频URL As String
    Public Overridable Property 在线文档URL As String
        Get
            Return Me._在线文档URL
        End Get
        Set(ByVal value As String)
            Me._在线文档URL = value
        End Set
    End Property
    Private _在线文档URL As String
    Public Overridable Property 更新说明URL As String
        Get
            Return Me._更新说明URL
        End Get
        Set(ByVal value As String)
            Me._更新说明URL = value
        End Set
    End Property
    Private _更新说明URL As String
    Public Overridable Property 数模商城URL As String
        Get
            Return Me._数模商城URL
        End Get
        Set(ByVal value As String)
            Me._数模商城URL = value
        End Set
    End Property
    Private _数模商城URL As String
    Public Overridable Property 外挂市场URL As String
        Get
            Return Me._外挂市场URL
        End Get
        Set(ByVal value As String)
            Me._外挂市场URL = value
        End Set
    End Property
    Private _外挂市场URL As String
    Public Overridable Property 外挂系统在线文档URL As String
        Get
            Return Me._外挂系统在线文档URL
        End Get
        Set(ByVal value As String)
            Me._外挂系统在线文档URL = value
        End Set
    End Property
    Private _外挂系统在线文档URL As String
    Public Overridable Property 版本对比URL As String
        Get
            Return Me._版本对比URL
        End Get
        Set(ByVal value As String)
            Me._版本对比URL = value
        End Set
    End Property
    Private _版本对比URL As String
    Public Overridable Property 组队取号URL As String
        Get
            Return Me._组队取号URL
        End Get
        Set(ByVal value As String)
            Me._组队取号URL = value
        End Set
    End Property
    Private _组队取号URL As String
    Public Overridable Property 取号在线文档URL As String
        Get
            Return Me._取号在线文档URL
        End Get
        Set(ByVal value As String)
            Me._取号在线文档URL = value
        End Set
    End Property
    Private _取号在线文档URL As String
    Public Overridable Property 安装升级注意事项在线文档URL As String
        Get
            Return Me._安装升级注意事项在线文档URL
        End Get
        Set(ByVal value As String)
            Me._安装升级注意事项在线文档URL = value
        End Set
    End Property
    Private _安装升级注意事项在线文档URL As String
    Public Overridable Property 数据后台在线文档URL As String
        Get
            Return Me._数据后台在线文档URL
        End Get
        Set(ByVal value As String)
            Me._数据后台在线文档URL = value
        End Set
    End Property
    Private _数据后台在线文档URL As String

    ''' <summary>
    ''' 初始化操作在线文档URL is given the same address as 安装升级注意事项在线文档URL, and 机械锁不可修改在线文档URL the same as
    ''' 环境自检在线文档URL. They remain separate properties, so repointing one leaves its twin unchanged.
    ''' </summary>
    Public Overridable Property 初始化操作在线文档URL As String
        Get
            Return Me._初始化操作在线文档URL
        End Get
        Set(ByVal value As String)
            Me._初始化操作在线文档URL = value
        End Set
    End Property
    Private _初始化操作在线文档URL As String
    Public Overridable Property 机械锁不可修改在线文档URL As String
        Get
            Return Me._机械锁不可修改在线文档URL
        End Get
        Set(ByVal value As String)
            Me._机械锁不可修改在线文档URL = value
        End Set
    End Property
    Private _机械锁不可修改在线文档URL As String
    Public Overridable Property 属性管理器在线文档URL As String
        Get
            Return Me._属性管理器在线文档URL
        End Get
        Set(ByVal value As String)
            Me._属性管理器在线文档URL = value
        End Set
    End Property
    Private _属性管理器在线文档URL As String
    Public Overridable Property 环境自检在线文档URL As String
        Get
            Return Me._环境自检在线文档URL
        End Get
        Set(ByVal value As String)
            Me._环境自检在线文档URL = value
        End Set
    End Property
    Private _环境自检在线文档URL As String
    Public Overridable Property 其他在线文档URL As String
        Get
            Return Me._其他在线文档URL
        End Get
        Set(ByVal value As String)
            Me._其他在线文档URL = value
        End Set
    End Property
    Private _其他在线文档URL As String


    Public Overridable Property 备份系统在线文档URL As String
        Get
            Return Me._备份系统在线文档URL
        End Get
        Set(ByVal value As String)
            Me._备份系统在线文档URL = value
        End Set
    End Property
    Private _备份系统在线文档URL As String
    Public Overridable Property 部件系统在线文档URL As String
        Get
            Return Me._部件系统在线文档URL
        End Get
        Set(ByVal value As String)
            Me._部件系统在线文档URL = value
        End Set
    End Property
    Private _部件系统在线文档URL As String
    Public Overridable Property Prod在线文档URL As String
        Get
            Return Me._Prod在线文档URL
        End Get
        Set(ByVal value As String)
            Me._Prod在线文档URL = value
        End Set
    End Property
    Private _Prod在线文档URL As String
    Public Overridable Property 路径批处理在线文档URL As String
        Get
            Return Me._路径批处理在线文档URL
        End Get
        Set(ByVal value As String)
            Me._路径批处理在线文档URL = value
        End Set
    End Property
    Private _路径批处理在线文档URL As String
#Region "网址"
    ''' <summary>
    ''' The 网址 region goes back to auto-implemented properties. They hold web addresses like the
    ''' expanded entries above and are set in the same constructor. 安装包URL and 升级下载TDO1URL are given
    ''' the same address but stay separate.
    ''' </summary>
    Public Overridable Property 购买URL As String
    Public Overridable Property 升级下载TDO1URL As String
    Public Overridable Property 升级下载TDO2URL As String
    Public Overridable Property 升级下载TDO3URL As String
    Public Overridable Property 建议URL As String
    Public Overridable Property 拓展包URL As String
    Public Overridable Property 什么叫单机激活URL As String
    Public Overridable Property 公告URL As String
    ''' <summary>
    ''' AI_kimi_URL and AI_wenxinyyiyan_URL are given bare host addresses with no path, unlike the
    ''' documentation entries, which end in a page or an anchor.
    ''' </summary>
    Public Overridable Property AI_kimi_URL As String
    Public Overridable Property AI_wenxinyyiyan_URL As String
    Public Overridable Property 智能更名输出结果URL As String
    Public Overridable Property 创建三视图在线文档URL As String
    Public Overridable Property 集成式与接口式的区别URL As String
    Public Overridable Property TDO辞典URL As String
    Public Overridable Property 实体清单在线文档URL As String
    Public Overridable Property 安装包URL As String
    Public Overridable Property 服务器列表URL As String
    Public Overridable Property 共享类库在线文档URL As String
    Public Overridable Property 圆孔统计在线文档URL As String
    Public Overridable Property 组队模块在线文档URL As String
#End Region

#Region "属性-批处理"
    ''' <summary>
    ''' The batch command names are display texts, one property per command. A new batch command
    ''' needs its own property, since there is no list or index to extend.
    ''' </summary>
    ''' <summary>
    ''' Same rule as the web addresses: every batch task name starts as Nothing and keeps whatever
    ''' value was last assigned.
    ''' </summary>
    Public Overridable Property 批处理PDF与DWG导出 As String
    Public Overridable Property 批处理替换图框 As String
    Public Overridable Property 批处理工程图绘图标准 As String
    Public Overridable Property 批处理引用修复 As String
    Public Overridable Property 批处理智能更名 As String
    Public Overridable Property 批处理保存STEP As String
    Public Overridable Property 批处理钣金展开 As String
    Public Overridable Property 批处理部件入库 As String
    Public Overridable Property 批处理钣金排版工程图 As String
    Public Overridable Property 批处理部件绘图标准 As String
    Public Overridable Property 批处理部件缩略图 As String
#End Region
#Region "属性-提示消息"
    ''' <summary>
    ''' Hardware ID messages are plain text like the rest. They carry no error code or exception
    ''' detail, so callers must add any detail themselves.
    ''' </summary>
    ''' <summary>
    ''' Message texts follow the same rule. A property that is never assigned stays Nothing, so
    ''' showing it gives an empty or missing message.
    ''' </summary>
    Public Overridable Property 获取主板SN编码出错 As String
    Public Overridable Property 获取CPUID出错 As String
    Public Overridable Property 请查看操作引导 As String
    Public Overridable Property 请先保存数据来源到 As String
    Public Overridable Property 本地配置文件备份缺失 As String
    ''' <summary>
    ''' The count of seven elements in 代号7元素序列必须包含工号 appears only in its name and its text. Nothing
    ''' in this class counts the elements.
    ''' </summary>
    Public Overridable Property 代号7元素序列必须包含工号 As String
    Public Overridable Property 请先填写参数行 As String
    Public Overridable Property 描述 As String
    Public Overridable Property 请选择类目 As String
    Public Overridable Property 记录类 As String
    Public Overridable Property 文件类 As String

    Public Overridable Property 圆孔规格数量必须添加 As String
    Public Overridable Property 请输入数量 As String
    ''' <summary>
    ''' 请输入一个大于0的整数 states a range in which 1 is the smallest accepted value, and 0 or a fraction
    ''' such as 2.5 falls outside it. The text only describes the rule; no check is made here.
    ''' </summary>
    Public Overridable Property 请输入一个大于0的整数 As String
    Public Overridable Property 输入错误 As String

    Public Overridable Property SW系统清单与附件清单存在重复请移除重复再试 As String
    ''' <summary>
    ''' 已导出文件数量是 ends with a space for the count that follows. It is separate from the 实际导出文件数量为
    ''' family, and the two wordings are not linked.
    ''' </summary>
    Public Overridable Property 已导出文件数量是 As String
    Public Overridable Property 请从取号系统的设置中修改到单机取号否则应配置好服务器 As String

    Public Overridable Property 查不到订单信息的联络方式将不做处理 As String

    Public Overridable Property 您已超过最大下载次数限制 As String
    Public Overridable Property 注册成功您的手机验证码也是SWTDO登录密码 As String

    Public Overridable Property 秒后重新发送 As String
    Public Overridable Property 获取验证码 As String
    Public Overridable Property 验证码不合法 As String
    Public Overridable Property 邮箱地址不合法 As String
    Public Overridable Property 手机号码不合法 As String
    ''' <summary>
    ''' 防火墙为何报警URL holds a web address like the 网址 entries even though it is declared in the message
    ''' region. The region has no effect on how the property behaves.
    ''' </summary>
    Public Overridable Property 防火墙为何报警URL As String
    Public Overridable Property 验证码也是TDO登录密码 As String
    Public Overridable Property 选型加速 As String

    ''' <summary>
    ''' SWTDO安装引导文件名 holds a name with no dot and no extension, so whatever uses it as a file name
    ''' decides the file type.
    ''' </summary>
    Public Overridable Property SWTDO安装引导文件名 As String
    Public Overridable Property 安装引导文本 As String
#End Region

    ''' <summary>
    ''' The constructor runs from top to bottom and assigns only literals, so no assignment depends
    ''' on another, and reordering the lines does not change any value. Because every setter is
    ''' Overridable, a derived class that overrides one has it called here, during base
    ''' construction. That happens before the derived class's own field initializers and constructor
    ''' body run.
    ''' </summary>
    Public Sub New()

        ' Literals are stored exactly as written, full-width commas and Chinese punctuation
        ' included. Comparing or splitting these values has to use the same characters.
        Me.请明日再试 = "为避免误触，请明日再试，通常在24小时内，您会即可收到我们的邮件，如未收到，请通过采购途径联络我们"
        Me.请重启 = "请重启"
        ' Each doubled quote inside a VB string literal produces one quote character, so the text
        ' shown to the user puts the menu entry name in quotes.
        Me.请重启软件 = "已获授权，请在SW中，选择""指导或刷新"""
        Me.月付订单无法注册当前计算机 = "月付订单，无法注册当前计算机，请知悉"
        Me.发现新版本 = "发现新版本，双击这里安装"
        Me.许可验证失败 = "许可验证失败"
        Me.原始密码不能为空 = "原始密码不能为空"
        Me.新密码不能为空 = "新密码不能为空"
        Me.两次密码输入不一致 = "两次密码输入不一致"
        Me.注册成功 = "注册成功"
        Me.注册失败 = "注册失败"
        Me.请重新登陆 = "请重新登陆，账号到期，或当前账号已登录其他设备，如果你不想再看到本提示，请选择取消"
        Me.请勿重复 = "请勿重复"
        Me.项目卡标题 = "SWTDO"
        Me.项目卡标题企业版 = "SWTDO企业版"
        Me.快捷取号 = "快捷取号"
        ' The plus signs in 快捷取号说明 are only text listing the parts of the code. Nothing evaluates
        ' them, and the actual code is built elsewhere.
        Me.快捷取号说明 = "由取号系统，默认扩展1+扩展2+工号+部件序号+扩展3+扩展4构成，可直接粘贴使用"
        Me.随机着色 = "随机着色"
        Me.随机着色说明 = "装配和零件效果不同，装配对零件随机着色，零件对多实体随机着色，支持装配多选/不选"
        Me.部件加速 = "部件加速"
        Me.部件加速说明 = "以降低图像品质为代价，提高模型的运行速度,本命令对类似于ToolboxPart类只读文件，只能起到临时加速的目的，部件重新打开，需再次运行，支持装配多选/不选"
        Me.工程图输出 = "工程图输出"
        Me.工程图输出说明 = "装配/零件的已有工程图输出DWG，DXF，PDF，JPG，支持装配多选/不选"
        Me.创建三视图 = "创建三视图"
        Me.创建三视图说明 = "装配/零件输出工程三视图，BOM表，切割清单，多配置一键输出，支持装配多选/不选"
        Me.钣金输出 = "钣金输出"
        Me.钣金输出说明 = "装配下，和零件下效果不同，零件中的钣金实体导出展开图，支持装配多选/不选"
        Me.数模输出 = "数模输出"
        Me.数模输出说明 = "支持装配多选/不选，不选，则输出整个装配到1个文件，多选，则逐个零件输出，输出当前文件数模"
        Me.部件系统 = "部件系统"
        Me.部件系统说明 = "仅针对当前文件，零、组件信息入库"
        Me.Prod中心 = "Prod中心"
        Me.Prod中心说明 = "工作区限定，录入、查询BOM数据库，同一项目可制定多BOM，添加其他任意文件，添加无文件记录，并添加主要生产属性，同步更新部件系统，装配限定"
        Me.备份系统 = "备份系统"
        Me.备份系统说明 = "工作区限定，装配打包备份到Prod路径，添加截图，说明，关键字"
        Me.替换图框 = "替换图框"
        Me.替换图框说明 = "支持装配、零件、工程图。将已有图纸图框，替换为标准图框，并修改绘图标准，仅替换图框，不修改属性，支持装配多选/不选"
        Me.绘图标准 = "绘图标准"
        Me.绘图标准说明 = "替换绘图标准，如尺寸大小，说明字体等，支持装配多选/不选"
        Me.属性管理器 = "属性管理器"
        Me.属性管理器说明 = "装配/零部件的属性添加，修改，删除，赋值，更名，自动识别自定义属性和配置特定属性，全部修改为配置特定属性，并覆盖全配置，支持装配多选/不选"
        Me.属性格式化 = "属性格式化"
        Me.属性格式化说明 = "格式优先原则，文件名为标准格式，则拆分图号、名称、版本；文件名为非标准格式，则自动添加图号，并标准化全属性，属性格式化是属性管理器功能之一快捷方式，支持装配多选/不选"
        Me.代号序列化 = "代号序列化"
        ' The hyphen inside doubled quotes appears in the shown text as a quoted hyphen, naming
        ' the separator that the description refers to.
        Me.代号序列化说明 = "不遵循格式优先原则，以系统代号为赋值依据，赋予代号属性；基于""-""替换分隔符的规则，将文件名，赋予名称属性，代号序列化是属性管理器之一的一个快捷方式，支持装配多选/不选"
        Me.自动更名 = "自动更名"
        Me.自动更名说明 = "包含两种更名方式，智能更名，遵循数据库技术要求，保证唯一性，有十几种命名规则，快捷更名，将代号拆分为多种元素，对文件名根据元素，做不同排列组合，支持装配多选/不选"
        Me.取号系统 = "取号系统"
        Me.取号系统说明 = "装配/零件新建取号，取号系统不同于快捷取号，具体查看帮助文档"
        Me.外挂系统 = "外挂系统"
        Me.外挂系统说明 = "可添加宏、exe、Excel等任意执行文件。宏，则针对待处理文件夹，及其下属多级文件夹，进行路径批处理，其他，可快捷启动任何可执行命令"
        Me.打开路径 = "打开路径"
        Me.打开路径说明 = "打开当前部件、或装配下的选中部件路径，不支持Toolbox，不支持虚拟、压缩、轻量化"
        Me.路径批处理 = "路径批处理"
        Me.路径批处理说明 = "对大量零部件，选择性启动批量处理"
        Me.环境自检 = "环境自检"
        Me.环境自检说明 = "检查当前系统设置状态，当前零部件的路径状态是否合法，校验模板完整，修复缺失文件"
        Me.引用修复 = "引用修复"
        Me.引用修复说明 = "仅针对当前工程图，或当前部件相同路径下的同名工程图。如工程图引用，并非相同路径下的部件，则修复，支持装配多选/不选"
        Me.智能AI = "智能AI"
        Me.智能AI说明 = "集成多种AI工具的框架，推荐设置SW的快捷键，TDO所有命令均支持SW键盘快捷键定义。你忽略AI的作用，下一个跟萝卜打架的就是你"
        Me.数模商城 = "数模商城"
        Me.数模商城说明 = "数模和在数模商家，标准件供应链"
        Me.指导与激活 = "指导与激活"
        Me.指导与激活说明 = "在线指导手册、视频，或刷新注册授权"
        Me.产品预设 = "产品预设"
        Me.产品预设说明 = "交互参数化系统的方程式定义主控C端工具，通过对所有尺寸的函数化改造，实现高速改造模型"
        Me.文件集标记 = "文件集标记"
        Me.文件集标记说明 = "文件集标记，支持2种标记方式，excel文档集标记，和参数化文档集标记"
        Me.前端生成 = "前端生成"
        Me.前端生成说明 = "参数化系统的使用端，通过简单录入几个参数，即可生成全新数模"

        Me.参数化关系式说明 = "参数化关系式说明"

        Me.检入 = "检入"
        Me.检入说明 = "用户的问题，建议，版本升级通知"
        Me.检出 = "检出"
        Me.检出说明 = "用户的问题，建议，版本升级通知"
        Me.类库 = "类库"
        Me.类库说明 = "支持所有文件类型，支持无文件记录类型，支持文件预览，支持数模插入，支持单文件或单记录多重分类，支持6层分类，支持根类名拆分文件夹，支持SW文件的相关文件导入，且可过滤相关文件，当导入同名文件或记录，将转换成多分类记录"
        Me.实体清单 = "实体清单"
        Me.实体清单说明 = "针对焊接多实体，属性批处理，切割清单唯一实体批处理，唯一实体平面图批处理，唯一实体BOM创建，切割清单项目名统计报表，Discription统计报表"
        Me.记事本 = "记事本"
        Me.记事本说明 = "记事本，在Windows桌面"
        Me.SWTDO初始化 = "SWTDO初始化"
        Me.SWTDO企业版 = "SWTDO企业版"
        Me.SWTDO数据库网络 = "SWTDO数据库网络"
        Me.数据库网络 = "数据库网络"
        Me.数据库网络说明 = "数据库网络说明"
        Me.模块注册 = "模块注册"
        Me.模块注册说明 = "模块注册说明"
        Me.系统初始化 = "系统初始化"
        Me.系统初始化说明 = "SW模板设计库系统初始化"
        Me.数据后台 = "数据后台"
        Me.数据后台说明 = "文档数据管理"
        Me.圆孔统计 = "圆孔统计"
        Me.圆孔统计说明 = "统计零件中的圆形边线数量，并计算尺寸"

        Me.注册 = "注册"
        ' 提示 followed by 完成 gives 提示:完成 with no space, while 注意 followed by the same word gives
        ' 注意: 完成. The difference comes from the trailing space held in 注意.
        Me.提示 = "提示:"
        Me.本命令仅适用于装配和零件 = "本命令仅适用于装配和零件"
        Me.本命令仅适用于装配 = "本命令仅适用于装配"
        Me.完成 = "完成"
        Me.零件 = "零件"
        Me.已写入剪贴板 = "已写入剪贴板"
        Me.属性格式化对工程图说明 = "仅当并非【从零件/装配创建的工程图】，如钣金展开合成图，电气原理图，才推荐使用，请确认"
        Me.如属性已存在值是否保留原值 = "如属性已存在值，是否保留原值？"
        ' & vbCrLf puts a carriage return and a line feed, two characters, between the two
        ' sentences. The joined value is therefore two characters longer than the two sentences
        ' together.
        Me.格式优先原则 = "格式优先原则，无论是否，代号、名称不予保留" & vbCrLf & "选否，将自动识别钣金与焊接，到文件区分"
        Me.注意 = "注意: "
        Me.文件占用提示行1 = "如当前部件相关的工程图,装配,零件，已被SW激活，或被其他SW文件阅读器启动（即文件被占用）"
        Me.文件占用提示行2 = "更名将失效，应将关联文件关闭后，重新运行。是否继续运行？"
        ' A count of 3 written straight before this value reads 3 个文件, followed by the rest of the
        ' header. 行1 to 行6 are then separate lines listing the reasons.
        Me.更名失败提示行0 = " 个文件，或相关工程图、装配，更名失败，可能原因："
        Me.更名失败提示行1 = "1，包含只读文件，如Toolbox"
        Me.更名失败提示行2 = "2，文件已被其他SW阅读器占用"
        Me.更名失败提示行3 = "3，已存在同名文件"
        Me.更名失败提示行4 = "4，当前Windows账户，没有删除、或创建文件的权限"
        Me.更名失败提示行5 = "5，检查""文件区分属性""，是否为属于禁用更名属性"
        Me.更名失败提示行6 = "6，在视图内，多次选中同一部件，也将提示失败"
        Me.属性修改失败提示行0 = " 个部件属性修改失败，失败原因："
        Me.属性修改失败提示行1 = "虚拟、压缩、轻化、未保存部件不受API支持"
        Me.本命令仅适用于工程图环境 = "本命令仅适用于工程图环境"
        Me.无工程图 = "无工程图"
        Me.请校验模板完整性 = "请用环境自检，校验模板完整性"
        Me.当前Windwos账户并非管理员组 = "当前Windwos账户并非管理员组，或将造成SWTDO的启动、运行问题，应检查UAC设置，如未发现问题可忽略。不再提示，请选否"
        Me.当前项目的SW文件夹路径不存在 = "当前项目的SW文件夹路径不存在"
        ' 要关闭其他文档吗 holds two lines joined by vbCrLf: the question, then a note that starts with
        ' 提示.
        Me.要关闭其他文档吗 = "要关闭其他文档吗，将不做保存" & vbCrLf & "提示：若此时打开新装配，且新装配中包含与活动部件同名文档，新装配将加载错误文件地址"
        Me.必须关闭所有文档才可执行 = "必须关闭所有文档才可执行"
        Me.ISsheet判断 = "钣金"
        Me.用钣金厚度属性判断是否钣金的判断词 = "钣金厚度"
        Me.网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 = "网络连接性、DNS失败、服务器证书验证或超时等问题，造成的网络认证失败"
        Me.当前项目文件夹内存在只读文件 = "当前项目文件夹内存在只读文件,将造成无法正常运行，应解除只读，如只是检查方程，可忽略"
        Me.服务器接口无效 = "服务器接口无效，已切换到本地"
        Me.零件多实体着色提示 = "检测到多实体，零件级外观着色，请选是；实体级外观着色，请选否"

        ' VB string literals do not treat the backslash as an escape, so every path below is
        ' stored with single backslashes exactly as typed. SW设计库路径 is the bare root, and every
        ' design-library path after it starts with that same text.
        Me.SW设计库路径 = "\SWTDODT"
        Me.OneFile路径 = "\SWTDODT\Document templates\LorviRo\OneFile.DRWDOT"
        Me.设计库零件路径 = "\SWTDODT\Document templates\LorviRo\Part.PRTDOT"
        Me.设计库装配路径 = "\SWTDODT\Document templates\LorviRo\Assembly.ASMDOT"
        Me.设计库A4P路径 = "\SWTDODT\Document templates\LorviRo\A4P.DRWDOT"
        Me.设计库w文件模板路径 = "\SWTDODT\Document templates"
        Me.设计库BOM路径 = "\SWTDODT\Bom templates"
        Me.设计库自定义属性文件路径 = "\SWTDODT\Custom Property Files"
        Me.设计库h绘图标准路径 = "\SWTDODT\Drafting Standards"
        Me.设计库h宏路径 = "\SWTDODT\Macros"
        Me.设计库c材质库路径 = "\SWTDODT\Material Databases"
        Me.设计库t图纸格式路径 = "\SWTDODT\Sheet Formats"

        Me.设计库h焊件切割清单路径 = "\SWTDODT\Weldment Cut List Templates"
        Me.设计库x修订表路径 = "\SWTDODT\Revision Table Templates"
        Me.设计库k草图块路径 = "\SWTDODT\Blocks"
        Me.设计库y颜色样块路径 = "\SWTDODT\Color Swatches"
        Me.设计库w自定义外观路径 = "\SWTDODT\Custom Appearances"
        Me.设计库r设计日志路径 = "\SWTDODT\Design Jounal templates"
        Me.设计库s设计库路径 = "\SWTDODT\Design Library"
        Me.设计库c常用尺寸路径 = "\SWTDODT\Dimension"
        Me.设计库h焊件轮廓路径 = "\SWTDODT\Weldment Profiles"
        Me.设计库z自定义属性文件路径 = "\SWTDODT\Custom Property Files"
        Me.设计库c冲孔表路径 = "\SWTDODT\Punch Table Template"
        Me.设计库DWG映射路径 = "\SWTDODT\DWG Map"
        Me.设计库DWG库路径 = "\SWTDODT\DWG Templates"
        Me.设计库S设置复制路径 = "\SWTDODT\Settings"
        Me.设计库w外挂路径 = "\SWTDODT\Plugings"
        Me.设计库b钣金折弯系数表路径 = "\SWTDODT\Bend Table Files"
        ' The value of Resources路径 ends in libraryZh, a folder name tied to this language text,
        ' and the custom property folder on the next line extends that same text.
        Me.Resources路径 = "\Resources\libraryZh"
        Me.Resources自定义属性文件夹路径 = "\Resources\libraryZh\Custom Property Files"

        Me.项目路径报价单 = "2.报价单"
        Me.项目路径开发资料 = "3.开发资料"
        Me.项目路径照片 = "4.照片"
        Me.项目路径设计参考 = "5.设计参考"
        Me.项目路径其他文件 = "6.其他文件"
        Me.项目路径报告 = "7.报告"
        Me.项目路径专利 = "8.专利"

        ' DWG映射模板文件路径 is a folder name with no extension, while the other template entries here
        ' name files with extensions.
        Me.DWG映射模板文件路径 = "\DWG Map"
        Me.零件DOT模板文件路径 = "\LorviRo\Part.PRTDOT"
        Me.装配体DOT模板文件路径 = "\LorviRo\Assembly.ASMDOT"
        Me.修订表模板文件路径 = "\Revision Table.sldrevtbt"
        Me.MEzbw_工程图属性模板模板文件路径 = "\Drawings Property template.drwprp"
        Me.MEzbw_焊件属性模板模板文件路径 = "\Weldment Property template.wldprp"
        Me.MEzbw_零件属性模板模板文件路径 = "\Part Property template.prtprp"
        Me.MEzbw_装配体属性模板模板文件路径 = "\Assembly Property template.asmprp"
        Me.绘图标准模板文件路径 = "\Drawings Drafting Standards.sldstd"
        Me.Part标准模板文件路径 = "\Part Drafting Standards.sldstd"
        Me.全方程BOM表模板文件路径 = "\Equation Bom.sldbomtbt"
        Me.去质量参数全方程BOM表模板文件路径 = "\Equation Bom NoMass.sldbomtbt"
        Me.折弯系数表模板文件路径 = "\Bend Table File.sldbndtbt"
        Me.冲孔表模板文件路径 = "\Punch Table Template.sldpuntbt"
        Me.混合实体全参数切割清单模板文件路径 = "\All Parameter List table File.sldwldtbt"
        Me.打包提示行1 = "请先将文件打包 或 保存到 ""工作区\待编辑项目\SW文件夹""下，再重新运行"
        Me.打包提示行2 = "创建新项目，请使用取号系统"
        Me.没有活动文档 = "没有活动文档"
        Me.提示保存 = "文件还未保存，请保存后使用"
        Me.已打包到 = "已打包到"
        Me.SW系统设置完成 = "SW系统设置完成"
        Me.的配置 = "的配置"
        Me.缺失代号无法入库 = "，缺失代号，无法入库，请处理完成后，重新入库"
        ' As a .NET date-time format, this pattern gives 8 date digits, an underscore and 6 time
        ' digits, 15 characters in all, with HH as a 24-hour hour. Every field has a fixed width
        ' and the largest units come first, so file names built from it sort in time order.
        Me.文件名yyyyMMddHHmmss = "yyyyMMdd_HHmmss"
        ' This pattern gives 19 characters. MM is the month and mm the minute, so changing their
        ' case changes the meaning without any error. In .NET the colon is the time-separator
        ' placeholder, so under a culture with another separator that character replaces the colon
        ' unless the invariant culture is used for formatting.
        Me.数据库yyyyMMddHHmmss = "yyyy-MM-dd HH:mm:ss"
        ' yyyyMMdd gives 8 digits with no separator. These are the same as the first 8 characters
        ' produced by the file-name pattern two lines above.
        Me.短日期yyyyMMdd = "yyyyMMdd"
        Me.邮件地址填写错误将无法接收登录密码 = "邮件地址填写错误，将无法接收登录密码，请再次检查"
        Me.如无误请确定 = "如确信无误，请确定"
        Me.邮件单号下单途径出错将造机器码错误应细致检查 = "邮件、单号、下单途径出错，将造机器码错误，应细致检查"
        Me.如新增模块注册 = "如新增模块注册，应重启DataControl生效"
        ' 提示激活 joins seven literals with vbCrLf. The doubled break after the first sentence leaves
        ' one empty line, so the text spans eight lines and has no break at the end.
        Me.提示激活 = "SWTDO未激活，或登录过期。是否激活或登录？" & vbCrLf & vbCrLf &
                    "已购用户" & vbCrLf &
                    "提示1，单机版是否修改过安装路径，请重新用激活码激活" & vbCrLf &
                    "提示2，网络版应检查网络状态" & vbCrLf &
                    "提示3，正在使用错误的网络代理" & vbCrLf &
                    "提示4，如Solidworks被禁止联网，将无法使用" & vbCrLf &
                    "提示5，应知悉：限制SW网络连接，并不能影响验证SW正版与否"
        Me.提示使用Datacontrol激活 = "软件未激活，请使用 windows桌面 - Data Control 激活"
        Me.当前版本 = "当前版本 "
        Me.断网提示 = "未连接网络"
        Me.全新安装准备 = "应确保已退出SW，如SW运行中，应选否，退出SW后重新运行。是否继续运行？"
        Me.请选择支付途径和输入订单号及下单邮件 = "请选择支付途径和输入订单号及下单邮件"
        Me.接下来请于windows控制面板卸载本软 = "接下来请于windows控制面板卸载本软件"
        Me.请先选择原项目路径 = "请先选择原项目路径"
        Me.新旧路径必选 = "新旧路径必选"
        Me.对SW的文件引用机制不够了解 = "对SW的文件引用机制不够了解，或SW在2019以下用户，不推荐直接删除"
        Me.已退出 = "已退出，您可以登录其他设备"
        Me.登录成功 = "登录成功"
        Me.登录失败 = "登录失败"
        Me.注销设备失败 = "注销设备失败"
        Me.无生产文件导出请检查生产文件是否存放于Prod = "无生产文件导出，请检查生产文件是否存放于Prod"
        Me.数据后台不支持缩略图导出 = "数据后台，仅支持数据导出，不支持媒体生成；如需要缩略图，请启动SW，Prod系统-查询，再做包含缩略图的excel导出"
        Me.实际导出文件数量为 = "实际导出文件数量为"
        Me.实际导出文件数量为2 = "件，小于设定导出文件数量 = 已高亮选择"
        ' The third variant is the text ' 行 x ' with a space at each end. Two numbers placed on
        ' either side, such as 4 and 3, read as 4 行 x 3.
        Me.实际导出文件数量为3 = " 行 x "
        Me.实际导出文件数量为4 = " 种,应检查Prod存储文件夹是否有图纸丢失"
        Me.邮件发送成功 = "发送成功，24小时内，您将收到我们的回复"
        Me.邮件发送失败 = "发送失败"
        Me.请先登录网络账号 = "请先登录网络账号,如网络账号已失效，或没有网络，请忽略"
        Me.请输入问题或意见 = "请输入问题或意见"
        Me.单机激活已完成请勿重复激活 = "单机激活已完成，请勿重复激活"
        Me.退出 = "退出"
        Me.刹车 = "刹车"
        Me.批处理已强制中断 = "批处理已强制中断"
        Me.左键刹车右键菜单 = "左键刹车，右键菜单"
        Me.自动备份运行中 = "自动备份运行中，应先停止备份"

        Me.外挂表字段_名称 = "名称"
        Me.外挂表字段_对象 = "对象"
        Me.外挂表字段_工具分类 = "工具分类"
        Me.外挂表字段_模块名 = "模块名"
        Me.外挂表字段_说明 = "说明"
        Me.外挂表字段_工具路径 = "工具路径"
        Me.外挂表字段_类型 = "类型"

        Me.Prod表字段_清单名称 = "清单名称"
        Me.表字段_代号 = "代号"
        Me.表字段_名称 = "名称"
        Me.Prod表字段_版本 = "版本"
        Me.Prod表字段_数量 = "数量"
        Me.Prod表字段_设计者 = "设计者"
        Me.Prod表字段_文件区分 = "文件区分"
        Me.表字段_部件分类 = "部件分类"
        Me.Prod表字段_来源 = "来源"
        Me.Prod表字段_扩展名 = "扩展名"
        Me.Prod表字段_标记 = "标记"
        Me.表字段_配置 = "配置"
        Me.Prod表字段_文件名 = "文件名"
        Me.Prod表字段_路径 = "路径"
        Me.Prod表字段_工艺 = "工艺"
        Me.Prod表字段_喷涂 = "喷涂"
        Me.Prod表字段_型号 = "型号"
        Me.Prod表字段_素材 = "素材"
        Me.Prod表字段_质量 = "质量"
        Me.Prod表字段_表面积 = "表面积"
        Me.置顶展开面 = "置顶展开面"
        Me.已钉住 = "已钉住"
        Me.已悬浮 = "已悬浮"

        Me.Part表字段_更新时间 = "更新时间"
        Me.Part表字段_备用1 = "备用1"
        Me.Part表字段_备用2 = "备用2"
        Me.Part表字段_参数串 = "参数串"
        Me.Part表字段_路径 = "路径"
        Me.Part表字段_已参数化 = "已参数化"

        Me.Parm顶级路径 = "顶级路径"
        Me.Parm缩略图 = "缩略图"
        Me.Parm重命名 = "重命名"
        Me.Parm增量 = "增量"
        Me.Parm下限 = "下限"
        Me.Parm上限 = "上限"
        Me.Parm尺寸名 = "尺寸名"
        Me.Parm阵列 = "阵列"
        Me.Parm尺寸值 = "尺寸值"
        Me.Parm缩写 = "缩写"
        Me.Parm图片路径 = "图片路径"
        Me.Parm配置 = "配置"
        Me.Parm方程式 = "方程式"
        Me.Parm参数化部件 = "参数化部件"
        Me.Parm可压缩实例 = "可压缩实例"
        Me.Parm多配置实例 = "多配置实例"
        Me.不符合增量指定推荐设置为 = "不符合增量指定。推荐设置为："

        Me.备份表字段_缩略图 = "缩略图"
        Me.备份表字段_关键词 = "KW"
        Me.备份表字段_重要等级 = "LV"
        Me.备份表字段_变更时间 = "变更时间"
        Me.备份表字段_变更内容 = "变更内容"
        Me.备份表字段_打包路径 = "打包路径"
        Me.备份表字段_项目名称 = "项目名称"
        Me.备份表字段_图片路径 = "图片路径"
        Me.迁移后的项目仅可通过DataControl导出生产文件 = "迁移完成，迁移后的项目，仅可通过DataControl导出生产文件"

        Me.dgvcutlist字段_部件路径 = "部件路径"
        Me.dgvcutlist字段_切割清单项目名 = "切割清单项目名"
        Me.dgvcutlist字段_属性名 = "属性名"
        Me.dgvcutlist字段_属性值 = "属性值"

        Me.未选择任何数据 = "未选择任何数据"
        Me.没有记录不能导出数据 = "没有记录不能导出数据"
        Me.文件保存位置 = "文件保存位置"
        Me.数据导出成功 = "数据导出成功"
        ' 已删除条数提示 starts with 条, so a count goes directly in front of it. 7 followed by this value
        ' reads 7条Prod数据被删除, then the note that no files are deleted.
        Me.已删除条数提示 = "条Prod数据被删除，（不删除文件）"
        Me.文件不存在 = "文件不存在"
        Me.该路径备份已不存在 = "该路径备份已不存在，仅移除记录"

        Me.激活校验失败 = "激活校验失败"
        Me.机器码已复制到剪贴板 = "机器码已复制到剪贴板，请""Ctrl+V""使用"
        Me.请输入用激活码 = "请输入用激活码"
        Me.激活码无效 = "激活码无效"

        Me.初始化提示行1 = "注册或登录完成，还需要进行系统初始化才能正常使用。"
        Me.初始化提示行2 = "步骤：启动SW —— 工具 —— SWTDO初始化 —— 系统初始化"
        Me.初始化提示行3 = "请妥善保管授权码"
        Me.数据库初始化提示 = "数据库已存在，继续则将删除原来的数据库文件"
        Me.数据库初始化完成 = "数据库初始化完成"
        Me.数据库初始化失败因为 = "数据库初始化失败因为"
        Me.数据导出完成并保存于 = "数据导出完成并保存于"
        Me.数据导出失败因为 = "数据导出失败因为"
        Me.数据库压缩完成 = "数据库压缩完成"
        Me.数据库压缩失败因为 = "数据库压缩失败因为"
        Me.提示单机激活许可备份失败 = "单机激活许可文件备份失败，网络版用户，请忽略"
        Me.提示用户信息备份失败 = "用户信息备份失败，部分从未登录过账号的用户，请忽略"
        Me.重要 = "重要！！"
        Me.提示数据库备份失败 = "数据库备份失败"
        Me.提示配置文件备份失败 = "初始化设置备份失败，如果在导入的时候，重做初始化，则不影响使用"
        Me.系统备份完成通知 = "系统备份完成，文件已复制到Windows桌面"
        Me.系统备份失败通知 = "系统备份失败因为 "
        Me.系统还原完成通知 = "系统已还原"
        Me.系统还原失败通知 = "系统还原失败因为"
        Me.本命令不可独立运行 = "本命令不可独立运行"
        Me.未连接网络 = "未连接网络，或SW被限制联网"
        Me.正在使用代理服务器 = "您正在使用网络代理，如果出现异常，例如SW闪退，请关闭代理，如未见异常，请忽略"
        Me.ﾕｰｻﾞﾃﾞｰﾀ正確 = "用户数据验证成功"
        Me.更新情報準備中 = "开始读取更新信息..."
        Me.未检查到任何更新 = "未检查到任何更新"
        Me.该版本 = "该版本"
        Me.已是最新版本 = "已是最新版本"
        Me.当前最新版本为 = "当前最新版本为:"
        Me.即将下载 = "即将下载最新版，请静候10分钟，安装程序自启动前，请勿干预"
        Me.下载完成 = "下载完成"
        Me.更新完成 = "更新完成,即将重启软件"
        Me.如修改安装路径 = "如修改安装路径，应先做系统备份（DataControl-系统工具-备份），升级安装后，再系统还原"
        Me.请先完成模块注册 = "请先完成模块注册，位置在 数据后台-企业版设置"
        Me.请先完成模块预设置 = "请先完成模块预设置，位置在 数据后台-企业版设置"
        Me.请查看禁用邮件列表 = "请查看禁用邮件列表"
        ' 提示删除SW设计库 quotes the folder name SWTDODT, the same root that SW设计库路径 holds without its
        ' backslash. Renaming that folder means updating this text as well.
        Me.提示删除SW设计库 = "该路径下，已存在文件夹""SWTDODT""，请先删除后，重新执行"
        Me.初始项目序号不可小于1 = "初始项目序号不可小于1"
        Me._法兰 = "_法兰"
        Me.空格法兰 = " 法兰"
        Me.请输入设计者 = "请输入设计者"
        Me.测试项目 = "测试项目"
        Me.模板文件部署已完成 = "模板文件部署已完成"
        Me.机械锁已创建 = "机械锁已创建"
        Me.部署确认 = "请选择首次部署，还是重复部署"
        Me.初始项目序号不可为0 = "初始项目序号不可为0"
        Me.星参数必填 = "*参数必填"
        Me.部件初始序号应大于最大序号 = "为保障数据安全入库，部件初始序号应大于最大序号"
        Me.项目初始序号应大于最大序号 = "为保障数据安全入库，项目初始序号应大于最大序号"
        Me.反对C盘 = "C盘，是系统分区，应确保所有操作、包括SW的启动，都具有PC管理员权限，建议修改为其他分区，继续吗"
        Me.建议DE盘 = "为便于在不同PC间无缝迁移，仅建议将工作区设置为D、E区，其他分区，需要数据库操作，有一定风险，确定使用该分区吗"
        Me.提示SY系统备份 = "初始化将修改SW系统设置，请确保已经在SW复制设置向导中备份过系统设置"
        Me.是否继续运行 = "是否继续运行"
        Me.务请创建一个项目 = "务必请创建一个项目，请输入项目名称"
        Me.属性标签模板创建完成 = "属性标签模板创建完成"
        Me.初始化已完成 = "初始化已完成，如下的项目目录，是一个示例的项目结构"
        ' 删除Locked names a file called Locked inside quotes. Here the file name exists only in
        ' this text.
        Me.删除Locked = "请删除本软安装目录下,名为""Locked""的文件，然后重新尝试"
        Me.创建项目 = "创建项目"
        Me.请输入待创建项目名称 = "请输入待创建项目名称，型如""减速箱"""
        Me.请输入部件名称 = "请输入部件名称"
        Me.该项目路径已存在 = "该项目路径已存在"
        Me.已创建 = "已创建"
        Me.请先创建项目路径 = "请先创建项目路径，取号系统"
        Me.文件已经存在 = "文件已经存在"
        Me.项目文件夹 = "项目文件夹"
        Me.多个SW启动警告 = "当前Windows未启动SW，或启动了多个SW，会造成SWTDO运行错误，将不予启动。请Ctrl+Alt+Del启动任务管理器，结束所有名为""SolidWorks""和""splash""进程，或重启PC"
        Me.SW文件夹Prod文件夹备份系统文件夹应不同 = "SW文件夹、Prod文件夹、备份系统文件夹应不同"
        Me.请添加No1 = "请添加No1"
        Me.请检查文件区分格式 = "请检查文件区分格式"
        Me.请先处理失败文件 = "请先处理失败文件"
        Me.请添加名称 = "请添加名称"
        ' The text spans six lines: the heading, three reasons, an empty line and 失败列表. The
        ' trailing vbCrLf then leaves a seventh line open for the failure list that is added after
        ' it.
        Me.Prod清单创建失败失败可能原因如下 = "Prod清单创建失败失败可能原因如下：" & vbCrLf &
                    "1,文件无代号属性" & vbCrLf &
                    "2,文件名不含代号" & vbCrLf &
                    "3,文件不在SW文件夹中" & vbCrLf & vbCrLf &
                    "失败列表" & vbCrLf
        Me.重复代号移除 = "高亮的代号，代表出现重复，必须移除重复代号"
        Me.预定义 = "预定义"
        Me.计算值 = "计算值"
        Me.请通过筛选输入Prod清单名称 = "请通过筛选输入Prod清单名称"
        Me.无子元件被选中提示 = "无子元件被选中，是否继续运行"
        Me.无子元件被选中是否将装配全部子元件保存为独立文件 = "无子元件被选中，是否将装配全部子元件保存为独立文件"
        Me.该部件为无附件记录 = "该部件为无附件记录"
        Me.请完成初始化过程 = "请完成初始化过程，如始终出现本提示，请检查当前windows账户是否具备管理员权限，是否已关闭UAC"
        Me.当前文件路径是 = "当前文件路径是"
        Me.本命令仅支持第3 = "本命令仅支持第3、或更低层级部件使用，请通过设计树操作"
        Me.本命令仅支持SW2019及以上版本 = "本命令仅支持SW2019及以上版本"
        Me.SW2018以下版本应谨慎使用 = "SW2018以下版本应确保对部件运行过部件加速-关闭切割清单自动重命名，然后再使用本工具，是否继续运行"
        Me.缩略图并未删除 = "缩略图并未删除，请注意，因Windows线程占用，请打开Back，手工删除"
        Me.备份文件并未删除 = "备份文件并未删除，请注意，因Windows线程占用，请打开Back，手工删除"
        Me.数量大于1的部件不可刷新 = "数量大于1的部件不可刷新"
        Me.移动到Prod = "移动到Prod "
        Me.件生产文件未经替换 = " 件生产文件未经替换"
        Me.是否清除Prod存储库外原文件 = "是否清除Prod存储库外原文件"
        Me.移动了 = "移动了 "
        Me.替换了 = "替换了"
        Me.在SW文件同级目录发现生产文件 = "在SW文件同级目录发现生产文件(DWG,DXF，STEP，X_T,PDF)，是否移动到Prod存储库？"
        Me.如果Prod存储库中已存在相同文件 = "如果Prod存储库中已存在相同文件，是否替换?"
        Me.仅装配下可添加数量属性 = "仅装配下可添加""数量""属性"
        Me.属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 = "属性中的数量,逻辑不同于Prod中的数量，将不同步变更，应知悉"
        Me.不支持路径批处理赋予数量 = "不支持路径批处理赋予数量"
        Me.Prodtools不建议添加属性数量 = "不建议添加属性数量，Prod将自动计算并赋予准确数量，且区分配置更合理，还要添加么？"
        Me.请输入占位位数 = "请输入占位位数"
        Me.ProdTool_装配名 = "装配名"
        Me.ProdTool_短日期 = "短日期"
        Me.ProdTool_版本自定义 = "版本自定义"
        Me.ProdTool_TDO项目名有扩展 = "TDO项目名有扩展"
        Me.ProdTool_TDO项目名 = "TDO项目名"
        Me.ProdTool_文件名 = "文件名"
        Me.ProdTool_位限数 = "位限数"
        Me.ProdTool_TDO代号 = "TDO代号"
        Me.ProdTool_属性 = "属性"
        Me.ProdTool_自定义 = "自定义"
        Me.ProdTool_自然数 = "自然数"
        Me.ProdTool_层级 = "层级"
        Me.ProdTool_组件标记 = "组件标记"
        Me.ProdTool_零件标记 = "零件标记"
        Me.扩展 = "扩展"
        Me.工号 = "工号"
        Me.部件序号 = "部件序号"
        Me.请勿重复使用 = "请勿重复使用"
        Me.特征字符 = "特征字符"
        Me.特征字符必填 = "特征字符必填"
        ' The sentence refers to the labels of ProdTool_自然数 and ProdTool_TDO代号 by their words.
        ' Renaming those labels leaves this sentence using the old words.
        Me.必须包括自然数或TDO代号 = "装配下，设计树单选以外，必须包括自然数或TDO代号"
        Me.请20位以内 = "请20位以内"
        Me.已保存 = "已保存"
        Me.已清除 = "已清除"
        Me.存在重复新名称 = "存在重复新名称(零件与装配同名，同样禁止)，请检查重试"
        Me.UAC设置提示 = "如果你看到本提示，因未获取管理员权限，请查询Windows系统UAC用户账户控制"
        Me.打包目标路径不为空提示 = "目标项目SW文件夹路径不为空，如果存在同名文件，将造成打包失败，选择是，将强行覆盖"
        Me.文件占用无法清除 = "文件被占用，无法清除"
        Me.没有粉色待修改属性 = "没有待修改属性(粉色)，或文件为Toolbox，或存在暂时重命名的部件"
        Me.属性修改完成前禁止排序 = "属性修改完成前禁止排序"
        ' The leading space keeps a field name placed before this value apart from it, so 代号
        ' followed by the value reads 代号 不可为空.
        Me.不可为空 = " 不可为空"
        Me.需要切割清单信息yesnocancel = "需要切割清单信息，点""是"",零件将被转换为焊件，点""否""，将无属性注释继续输出"
        Me.需要切割清单信息yesno = "需要切割清单信息，点""是"",零件将被转换为焊件"
        Me.本命令要求工程图与部件同名要求部件与工程图在同级目录下 = "本命令要求工程图与部件同名，要求部件与工程图在同级目录下"
        Me.没有多实体可以提取信息 = "没有多实体可以提取信息"
        Me.批量模式将删除所有已经存在的同名工程图 = "批量模式将删除所有已经存在的同名工程图"
        Me.请完成切割清单属性修改再做输出 = "请完成切割清单属性修改再做输出"
        Me.文件名插入到Description = "0，文件名插入到Description"
        Me.在零件中是否存在对应的切割清单项目名 = "请检查当前图纸名，在零件中是否存在对应的切割清单项目名,如不存在，请手工修改相同后，重新运行"
        Me.改写切割清单项目名不可修改其他 = "改写切割清单项目名，不可修改其他内容，请重读后再次运行"
        Me.设计树下的错误节点选择提示 = "在设计树下，请仅选择零件或装配节点，勿选择如特征、基准面、实体文件夹等，将导致多选操作无法识别，装配下暂不支持多选切割清单"
        Me.装配下暂不支持多选切割清单 = "装配下暂不支持多选切割清单"
        ' 项目统计使用要求 is a heading followed by five numbered warnings, six lines joined by vbCrLf,
        ' with no break at the end.
        Me.项目统计使用要求 = "绿色表单的使用警告：" & vbCrLf &
                    "1,未人工参与对切割清单项目名的修改（即：不同零件，完全相同的实体，修改切割清单项目名为相同），绿色表单统计结果将不可信" & vbCrLf &
                    "2,非TDO标准CNV格式，绿色表单的STP文件名将不可信" & vbCrLf &
                    "3,当切割清单同时存在Mass和质量属性，绿色表单总质量将不可信" & vbCrLf &
                    "4,未做过切割清单格式化，将无法提取质量属性" & vbCrLf &
                    "5,质量属性基于实体材料，而不基于零件材料"
        Me.与SW文件同名的文件无需添加 = "与SW文件同名（不含后缀，包括jpg，txt，dxf，pdf，stp等任何同名文件）的文件无需添加，入库将会自动导入"
        Me.请勿重复添加相同附件 = "请勿重复添加相同附件"
        Me.附件表还未加入SW系统表 = "附件表还未加入SW系统表"
        Me.请先做项目统计 = "请先做项目统计"
        Me.统计状态不可使用 = "统计状态不可使用"
        Me.属性名请勿包含冒号 = "属性名请勿包含冒号"
        Me.仅支持此路径下的文件 = "仅支持此路径下的文件"
        Me.请检查是否有无后缀文件 = "请检查是否有无后缀文件"
        Me.同名工程图已更新 = "同名工程图已更新"
        Me.路径批处理不支持添加数量 = "路径批处理不支持添加数量"
        Me.不支持TDOF2重命名 = "顶级总装支持自动更名，不支持TDOF2重命名，应知悉，详查操作手册"
        Me.属性管理器添加数量 = "数量属性，将影响管理器性能，且数量属性，只应用于装配中的活动配置，并非全配置覆盖，不可与其他属性一起批量运行，请作为单独任务，再次运行"
        Me.打开失败 = "打开文档失败，请检查文件版本等问题"
        ' 存在非TDOcnv标准格式 is three sentences joined by vbCrLf into three lines, with no break at the
        ' end.
        Me.存在非TDOcnv标准格式 = "存在非标准文件格式(代号名称版本)，非TDO标准格式将不受支持;" & vbCrLf &
                    "如已修正为标准格式，请忽略本提示；" & vbCrLf &
                    "如未修正，运行结果将不可信，请修正后重做"
        Me.存在文件区分避让 = "存在文件区分避让,已回避文件数是 "
        Me.只读文件被跳过 = "只读文件被跳过 "
        Me.部分文件无法获取缩略图 = "部分文件无法获取缩略图 "
        Me.请检查该文件切割清单属性因无法通过表达式提取属性值 = "请检查该文件切割清单属性，因无法通过表达式提取属性值，较低版本如SW2016，可能是SW自身的bug问题，请保存零件后，重启sw"
        Me.无焊件可输出 = "无焊件可输出"
        Me.不符合执行条件未执行 = "当前部件不符合命令运行条件，未执行"
        Me.请勿重复添加相同尺寸 = "请勿重复添加相同尺寸"
        Me.必须给参数尺寸命名 = "必须给参数尺寸命名"
        Me.无代号不可入库 = "无代号不可入库"
        Me.勾选 = "勾选"
        Me.尺寸名 = "尺寸名"
        Me.尺寸值 = "尺寸值"
        Me.尺寸备注 = "尺寸备注"
        Me.主参 = "主参"
        Me.缩略图 = "缩略图"
        Me.图片路径 = "图片路径"
        Me.仅允许数字 = "仅允许数字"
        Me.请检查邮件已输入的激活码长度不够 = "请检查邮件，已输入的激活码，长度不够。部分浏览器，无法查看完整的邮件内容，请使用其他主流浏览器查看邮件"
        Me.配置文件保存成功请重启软件 = "配置文件保存成功，请重启软件"
        Me.如对顶级装配运行请取消选中 = "如对顶级装配运行，请取消选中"
        Me.应注意检查数量等属性 = "应注意检查数量等属性"
        Me.代号属性将根据预设批量赋予 = "代号属性将根据预设批量赋予"
        Me.Prod刷新警告 = "刷新动作，将直接入库，仅推荐作为修改清单的后续操作，如未入库表，应右键移除，重选追加（请注意数量字段）"
        Me.请选择切割清单项目对应文件名 = "请选择切割清单项目对应文件名"
        Me.切割清单项目名同名图纸不存在 = "切割清单项目名同名图纸不存在"
        Me.切割清单项目名同名图纸不存在提示 = "部分切割清单项目名同名图纸不存在"
        Me.工程图不存在提示 = "部分工程图文件不存在"
        Me.部件不存在提示 = "部分部件文件不存在"
        Me.单机激活许可导入失败提示 = "单机激活许可导入失败，网络版用户请忽略"
        Me.用户信息导入失败提示 = "用户信息导入失败，未登录过网络账号的单机激活用户请忽略"
        Me.用户机器码ID导入失败提示 = "用户机器码ID导入失败，如不影响使用请请忽略"
        ' The command lines inside 行0 and 行1 are wrapped in doubled quotes, so the user sees each
        ' command between quote marks.
        Me.许可证明文件内容行0 = "在Windows命令提示符中运行命令""Wmic baseboard get serialnumber""，应得到以下全球唯一的主板SN结果"
        Me.许可证明文件内容行1 = "在Windows命令提示符中运行命令""Wmic cpu get processorid""，应得到以下CPUID结果"
        Me.许可证明文件内容行2 = "如果得到不同结果，说明此许可文件，是针对不同PC的激活码" & vbCrLf &
                    "如果Mac结果不同，应检查网卡，如外插拔式网卡，如网卡插槽位置" & vbCrLf &
                    "此验证方法文件，已保存于安装目录的backup文件夹内"
        Me.机器码获取存在问题 = "因TDO在该计算机上运行存在问题，请联系SWTDO技术客服QQ12345678，或电商客服"
        Me.统计表 = "统计表"
        Me.属性调整表 = "属性调整表"
        Me.无切割清单可统计 = "无切割清单可统计,请检查是否存在焊件或钣金部件，未转换为焊件的多实体，无法统计"
        Me.请先完成切割清单格式化 = "请先完成切割清单格式化"
        Me.属性集群 = "属性集群"
        ' 正确的低版本部件引用使用提示 holds three lines: the 提示： heading and two sentences.
        Me.正确的低版本部件引用使用提示 = "提示：" & vbCrLf &
                    "如果装配在使用本命令前，曾经做过保存动作，且被引用部件，来源于更低版本的SW，则该部件已经被升级到当前SW版本。" & vbCrLf &
                    "在引用低版本部件的正确操作，应该是不做装配保存，先使用本命令"
        Me.没有待修复黄色标记部件 = "没有待修复黄色标记部件"
        Me.备份部件将全部设置为只读知悉 = "备份部件，将全部设置为只读，知悉"
        Me.应知悉当前设定为组队模式 = "应知悉，当前配置文件设定，为组队模式，初始化并不能完全定义初期预设"
        Me.发现Prod中存在上述旧版文件是否覆盖 = "发现Prod中存在上述旧版文件,是否覆盖"
        Me.是否删除根目录输出文件 = "是否删除根目录输出文件"
        Me.请仅使用本命令导出模板 = "请仅使用本命令导出模板，作为导入文件。缺列、多列、对非单元格的值的任何篡改，均无法导入"
        Me.选型加速Excel模板 = "选型加速Excel模板"
        Me.紧固件Excel模板 = "紧固件Excel模板"
        Me.输入有误请重新输入 = "输入有误，请重新输入"
        Me.请输入下单邮件地址 = "请输入下单邮件地址"
        Me.默认配置名 = "默认"
        Me.文件区分 = "文件区分"
        Me.版本 = "版本"
        Me.配置 = "配置"
        Me.表面积 = "表面积"
        Me.创建时间 = "创建时间"
        Me.最终保存 = "最终保存"
        Me.设计者 = "设计者"
        Me.制图者 = "制图者"
        Me.公司 = "公司"
        Me.网站 = "网站"
        Me.素材 = "素材"
        Me.工艺 = "工艺"
        Me.喷涂 = "喷涂"
        Me.设变幅度 = "设变幅度"
        Me.项目名 = "项目名"
        Me.物料号 = "物料号"
        Me.外购 = "外购"
        Me.来源 = "来源"
        Me.购入价 = "购入价"
        Me.型号 = "型号"
        Me.包装 = "包装"
        Me.部件分类 = "部件分类"
        Me.代号 = "代号"
        Me.名称 = "名称"
        Me.绘图日期 = "绘图日期"
        Me.制式 = "制式"
        Me.修订 = "修订"
        Me.公制 = "公制"
        Me.密度 = "密度"
        Me.体积 = "体积"
        Me.文件名 = "文件名"
        Me.文件夹名 = "文件夹名"
        Me.数量 = "数量"
        Me.评估值_更名用 = "评估值_更名用"
        Me.文件名的中文字符_添加用 = "文件名的中文字符_添加用"
        Me.切割清单项目名 = "切割清单项目名"
        Me.请选择有效行后重新执行 = "请选择有效行后重新执行"
        Me.系统属性不可删除 = "系统属性不可删除"
        Me.边界框长度 = "边界框长度"
        Me.边界框宽度 = "边界框宽度"
        Me.钣金厚度 = "钣金厚度"
        Me.边界框区域 = "边界框区域"
        Me.边界框区域空白 = "边界框区域-空白"
        Me.切割长度外部 = "切割长度-外部"
        Me.切割长度内部 = "切割长度-内部"
        Me.切除 = "切除"
        Me.折弯 = "折弯"
        Me.折弯系数 = "折弯系数"
        Me.材料 = "材料"
        Me.质量 = "质量"
        Me.长度 = "长度"
        Me.总质量 = "总质量"
        Me.小计质量 = "小计质量"
        Me.小计长度 = "小计长度"
        Me.总长 = "总长"
        Me.同项目名 = "同项目名"
        Me.切割清单项目对应文件名 = "切割清单项目对应文件名"
        Me.零件数量 = "零件数量"
        Me.同名切割清单项目总数 = "同名切割清单项目总数"
        Me.说明 = "说明"
        Me.折弯半径 = "折弯半径"
        Me.表面处理 = "表面处理"
        Me.Cost总成本 = "Cost-总成本"
        Me.切割清单注解 = "切割清单注解"
        Me.材质未指定 = "材质 <未指定>"
        Me.按加工 = "<按加工>"
        Me.按焊接 = "<按焊接>"
        Me.成本 = "成本"
        Me.焊件数量 = "焊件数量"
        Me.下料长 = "下料长"
        Me.下料宽 = "下料宽"
        Me.钣金厚 = "钣金厚"
        Me.下料面积 = "下料面积"
        Me.实面积 = "实面积"
        Me.外切长 = "外切长"
        Me.内切长 = "内切长"
        Me.内切数 = "内切数"
        Me.折弯数 = "折弯数"
        Me.当前文件为装配类型提示 = "当前文件为装配类型，确定文件区分不使用装配类型吗"
        Me.当前文件为零件类型提示 = "当前文件为零件，确定使用装配类文件区分吗"
        Me.仅支持装配与零件 = "仅支持装配与零件"
        Me.仅支持零件与工程图 = "仅支持零件与工程图"
        Me.仅支持装配 = "仅支持装配"
        Me.仅支持装配与工程图 = "仅支持装配与工程图"
        Me.仅支持工程图 = "仅支持工程图"
        Me.仅支持TDO创建三视图多实体输出的工程图中的实体图纸 = "仅支持TDO创建三视图多实体输出的工程图中的实体图纸"
        Me.仅支持零件 = "仅支持零件"
        Me.该路径不存在 = "该路径不存在"
        Me.属性名 = "属性名"
        Me.新名称 = "新名称"
        Me.属性值 = "属性值"
        Me.请输入属性名 = "请输入属性名，如不需要该行，请右键移除"
        Me.属性名与新名均须输入 = "属性名与新名均须输入，如不需要该行，请右键移除"
        Me.SW2015及以后版本才有Treehouse = "SW2015及以后版本才有Treehouse"
        Me.SWTDO不支持SW2016以下版本 = "SW2015或以下版本不受TDO支持，我们推荐SW2019及以上版本"
        Me.路径必选 = "路径必选"
        Me.是否包含下级路径为必选 = "是否包含下级路径为必选"
        Me.请选择导出类型 = "请选择导出类型"
        Me.工作区部件序号项目序号已锁定 = "工作区、部件序号、项目序号已锁定"
        Me.未锁定请使用系统初始化 = "未锁定，请使用系统初始化"
        Me.请使用智能更名或取号系统更名 = "请使用智能更名或取号系统更名"
        Me.格式合法 = "格式合法"
        Me.请选择待编辑的项目打包或另存 = "请选择待编辑的项目打包或另存"
        Me.当前项目路径是 = "当前项目SW文件路径是"
        Me.点此可将部件打包至 = "点此，可将部件打包至"
        Me.SWTDO = "SWTDO"
        Me.初始化步骤 = "启动SW-打开工具-SWTDO初始化-系统初始化-文件部署"
        Me.模板文件有缺失 = "模板文件有缺失"
        Me.请检查以下文件是否丢失 = "以下文件已丢失，请修复"
        Me.模板文件完整 = "模板文件完整"
        Me.检测数据库 = "启动SW-打开工具-SWTDO初始化-系统初始化-数据后台"
        Me.修复完成 = "修复完成"
        Me.提示已处于工作区 = "当前部件已处于工作区，原始文件并未删除"
        ' 检测数据库提示 gives a menu path in a different program area from 检测数据库 above. The two are
        ' independent texts.
        Me.检测数据库提示 = "打开Datacontrol-工具-数据库初始化"
        Me.件虚拟部件不受支持 = "件虚拟部件不受支持"
        Me.件压缩或轻量化部件不受支持 = " 件压缩或轻量化部件不受支持"
        Me.件Toolbox不受支持 = " 件Toolbox不受支持"
        Me.件非sw文件不受支持 = " 件非sw文件不受支持"
        Me.星等轴测 = "*等轴测"
        Me.星前视 = "*前视"
        Me.清单关键字务必请添加 = "清单关键字务必请添加"
        Me.要求代号属性唯一 = "代号为空，请右键打开相应部件，添加代号，并确保在数据库中唯一（属性格式化），重新入库"
        Me.要求文件名具有代号 = "文件名应包含代号，请右键打开相应部件处理后（智能更名/取号系统更名），重新入库"
        ' This text names 1.CAD as the folder inside the project path. The numbered 项目路径 folders
        ' assigned above start at 2, so this text is the only place here where the 1 appears.
        Me.要求部件要在工作区 = "部件路径，未保存在项目路径下的1.CAD中，请将部件存入项目路径，重新入库"
        Me.更新了 = "更新了 "
        Me.条Prod生产清单数据 = " 条Prod生产清单数据"
        Me.条Part部件数据 = " 条Part部件数据"
        Me.提示没有项目目录没有Prod = "还没有Prod，请检查取号系统中，是否已经创建项目目录，如未解决，请查看【帮助文档】"
        Me.SW类型文件不可添加 = "SW类型文件不可添加，仅可通过系统读取"
        Me.代号不可为空 = "代号不可为空，请添加代号"
        Me.部件标签 = "部件标签"
        Me.请输入标签名称 = "请输入标签名称"
        Me.标签已存在 = "标签已存在"
        Me.标签未输入或不存在 = "标签未输入或不存在"
        Me.请输入变更说明 = "请输入变更说明"
        Me.不可使用以下符号 = "不可使用以下符号"
        Me.请添加文件再执行 = "请添加文件再执行"
        Me.请选择执行命令 = "请选择执行命令"
        Me.请选择路径 = "请选择路径"
        Me.不支持该方法 = "不支持该方法"
        Me.请输入名称 = "请输入名称"
        Me.请先选择工具 = "请先选择工具"
        Me.请检查工具路径是否存在 = "请检查工具路径是否存在"
        Me.应用对象必须 = "应用对象必须，获取方法查看在线文档"
        Me.请选择类型 = "请选择类型"
        Me.仅记录不上传 = "h宏目录下，已存在该文件，仅记录，不上传"
        Me.文件已复制到 = "文件已复制到"
        Me.可路径批处理的宏命令 = "可路径批处理的宏命令，应用对象必须，获取方法查看在线文档"
        Me.不可路径批处理的宏 = "不可路径批处理的宏，应清除应用对象"
        Me.指定宏文件不存在 = "指定宏文件不存在"
        Me.宏运行说明行1 = "工具类型为""SWP""宏命令，依赖Solidworks的运行，应确保"
        Me.宏运行说明行2 = "1，SW已经启动"
        Me.宏运行说明行3 = "2，该SWP命令，可以SW下正常运行"
        Me.宏运行说明行4 = "3，SW处于宏命令可正常运行的环境（零件、工程图、装配）"
        Me.宏运行说明行5 = "更多说明，应查看操作手册"
        Me.本程序无反病毒防护功能 = "本程序无反病毒防护功能，非SW宏文件，其安全性应自行验证"
        Me.警告 = "警告"
        Me.请在SW中完成文件部署 = "请在SW中完成文件部署，工具-设计库初始化"
        Me.执行路径不存在 = "执行路径不存在"
        Me.路径批处理完成 = "路径批处理完成"
        Me.零件图 = "零件图"
        Me.装配图 = "装配图"
        Me.工程图 = "工程图"
        Me.零件和装配 = "零件和装配"
        Me.请先输入网址名称 = "请先输入名称,如""维基百科"""
        Me.请输入网址如 = "请输入网址如""https://www.prisavex-tech.example"""
        Me.关键字务必请输入 = "关键字务请输入"
        Me.未找到该文件或记录 = "未找到该文件或记录"
        Me.Prod系统的文件导出工具要求文件夹提示 = "Prod系统的文件导出工具，仅支持存放于Prod文件夹下，并与SW文件同名的生产文件导出，应知悉"
        Me.请选择孔面 = "请选择孔面,并避开其他几何元素如点、线，或设计树节点等"
        Me.请选择钣金零件的面 = "请选择钣金零件的面"
        Me.请先启动SW = "请先启动SW"
        Me.请先启动SW并打开零件或装配 = "请先启动SW并打开零件或装配"
        Me.SW仅支持装配另存装配 = "SW仅支持装配另存装配"
        Me.本命令仅支持零件或装配另存 = "SW仅支持装配另存装配"
        Me.升版仅添加版本属性其他属性将保持原值 = "升版仅添加版本属性，其他属性将保持原值"
        Me.仅标准格式文件支持升版更名 = "仅标准格式文件支持升版更名，请使用智能更名后，重新升版"
        Me.升级版本文件名将不被修改应知悉 = "升级版本，文件名将不被修改，应知悉"
        Me.请输入文件名 = "请输入文件名"
        Me.仅支持单选 = "仅支持单选"
        Me.是要对当前装配运行吗 = "是要对当前装配运行吗？并无子部件被选中"
        Me.文件区分的输入要求 = "请将格式命名为""分类+|+缩写""，如""加工|J"""
        Me.成品 = "成品"
        Me.组件 = "组件"
        Me.采购 = "采购"
        Me.钣金 = "钣金"
        Me.加工 = "加工"
        Me.焊接 = "焊接"
        Me.注塑 = "注塑"
        Me.压铸 = "压铸"
        Me.打印 = "打印"
        Me.示意 = "示意"
        Me.通用 = "通用"
        Me.电气 = "电气"
        Me.气路 = "气路"
        Me.共享 = "共享"
        Me.仿真 = "仿真"
        Me.必须包括部件序号 = "必须包括部件序号"
        Me.紧固件 = "紧固件"
        Me.通过 = "通过"
        Me.不过 = "不过"
        Me.获取尺寸参数失败 = "获取尺寸参数失败"
        Me.件部件选中失败 = " 件部件选中失败"
        Me.重复添加的部件被跳过 = "重复添加的部件被跳过"
        Me.请录入完整主参 = "请录入完整主参"
        Me.网络账户权限与当前TDO软件版本不匹配 = "网络账户权限与当前TDO软件版本不匹配，请联络客服修改权限或使用相应TDO版本"
        Me.还未配置网络请完成数据库网络后再次尝试 = "还未配置网络，请于SW工具-SWTDO企业版，完成数据库网络后，再次尝试"
        Me.未选中单元格 = "未选中单元格"
        ' 存在重复的 ends with a space, so the word added after it stays separate. 代号 added there reads
        ' 存在重复的 代号.
        Me.存在重复的 = "存在重复的 "
        Me.应先执行前一步校验 = "应先执行前一步校验"
        Me.禁止修改SW系统专属名词 = "禁止修改SW系统专属名词"
        Me.请先配置网络 = "请于数据后台-企业版设置，完成数据库与网络，如配置完成，还应检查数据库文件是否存在"
        Me.方程尺寸所在部件不存在或被压缩无法校验 = "方程尺寸所在部件不存在，或被压缩，无法校验"
        Me.不存在该部件 = "不存在该部件"
        Me.压缩实例中被警告部件已存在于参数部件表必须移除 = "压缩实例中被警告部件，已存在于参数部件表，必须移除"
        Me.运算完成 = "运算完成"
        Me.未经运算 = "未经运算"
        Me.应用 = "应用"
        Me.运算 = "运算"
        Me.请输入管理密码 = "请输入管理密码"
        Me.密码 = "密码"
        Me.请再次输入密码 = "请再次输入密码"
        Me.Excel中无内容或与本装配并不配对 = "Excel中无内容或与本装配并不配对"
        Me.没有已参数化部件 = "没有已参数化部件"
        Me.参数化系统Dgv列头_配置 = "配置"
        Me.参数化系统Dgv列头_多配置实例 = "多配置实例"
        Me.参数化系统Dgv列头_顶级路径 = "顶级路径"
        Me.输入1为压缩输入0为解压 = "输入1为压缩，输入0为解压"
        Me.输入不一致请重新输入 = "输入不一致，请重新输入"
        Me.根类目文件夹名 = "根类目文件夹名"
        ' Several of the documentation addresses below share one page and differ only in the part
        ' after the # sign. Changing that page means editing each of those literals.
        Me.数学表达式URL = "https://www.prisavex-tech.example/8351.html"
        Me.在线视频URL = "https://v.douyin.com/iMCYEXWU/"
        Me.在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help"
        Me.更新说明URL = "https://www.lorviro.example/forum-150-1.html"
        Me.数模商城URL = "https://www.lorviro.example/forum-141-1.html"
        Me.外挂市场URL = "https://www.lorviro.example/forum-124-1.html"
        Me.外挂系统在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help#waigua"
        Me.版本对比URL = "https://www.prisavex-tech.example/exportsystem2022/banbenduibi"
        Me.组队取号URL = "https://www.prisavex-tech.example/8574.html"
        Me.取号在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help2#quhao"
        Me.安装升级注意事项在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help#caozuo"
        Me.数据后台在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help3#shujuhoutai"
        Me.初始化操作在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help#caozuo"
        Me.机械锁不可修改在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help3#test"
        Me.属性管理器在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help2#prop"
        Me.环境自检在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help3#test"
        Me.其他在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help3#qita"
        Me.备份系统在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help2#back"
        Me.部件系统在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help3#bujianxitong"
        Me.Prod在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help3#prod"
        Me.路径批处理在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help3#wenjianpichuli"
        Me.购买URL = "https://www.prisavex-tech.example/exportsystem2022/goumaibidu"
        Me.升级下载TDO1URL = "https://www.lorviro.example/thread-11071-1-1.html"
        Me.升级下载TDO2URL = "https://www.lorviro.example/thread-11552-1-1.html"
        Me.升级下载TDO3URL = "https://www.lorviro.example/thread-11551-1-1.html"
        ' The & signs inside the quoted address are part of the text. Only an & outside quotes
        ' joins strings in VB.
        Me.建议URL = "https://www.lorviro.example/forum.php?mod=post&action=newthread&fid=150&extra=&cedit=yes"
        Me.拓展包URL = "https://www.lorviro.example/forum-36-1.html"
        Me.什么叫单机激活URL = "https://www.lorviro.example/thread-11549-1-1.html"
        Me.公告URL = "https://www.lorviro.example/portal.php?mod=topic&topicid=112"
        Me.AI_kimi_URL = "https://kimi.ai"
        Me.AI_wenxinyyiyan_URL = "https://yiyan.baidu.com"
        Me.智能更名输出结果URL = "https://www.prisavex-tech.example/exportsystem2022/help#gengming"
        Me.创建三视图在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help#chuangjiansanshitu"
        Me.集成式与接口式的区别URL = "https://www.prisavex-tech.example/8348.html"
        Me.TDO辞典URL = "https://www.prisavex-tech.example/exportsystem2022/help3#tdocidian"
        Me.实体清单在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help2#shitiqingdan"
        Me.安装包URL = "https://www.lorviro.example/thread-11071-1-1.html"
        Me.服务器列表URL = "https://www.prisavex-tech.example/8650.html"
        Me.共享类库在线文档URL = "https://www.prisavex-tech.example/tag/sharedlibrary"
        Me.圆孔统计在线文档URL = "https://www.prisavex-tech.example/exportsystem2022/help#yuankongtongji"
        Me.组队模块在线文档URL = "https://www.prisavex-tech.example/8586.html"
        ' Each batch label carries its menu index in the text, a digit and a full-width comma.
        ' Sorting these labels as strings orders them by that digit first.
        Me.批处理PDF与DWG导出 = "0，PDF与DWG导出"
        Me.批处理替换图框 = "1，替换图框"
        Me.批处理工程图绘图标准 = "2，工程图绘图标准"
        Me.批处理引用修复 = "3，引用修复"
        ' The drawing tasks above run from 0 to 3, and the part tasks start again at 0 and run to
        ' 6. 0 therefore begins both 批处理PDF与DWG导出 and 批处理智能更名, and the leading digit alone does
        ' not identify a task.
        Me.批处理智能更名 = "0，智能更名（含装配）"
        Me.批处理保存STEP = "1，保存STEP(214)"
        Me.批处理钣金展开 = "2，钣金输出"
        Me.批处理部件入库 = "3，部件入库（含装配）"
        Me.批处理钣金排版工程图 = "4，钣金排版工程图"
        Me.批处理部件绘图标准 = "5，部件绘图标准"
        Me.批处理部件缩略图 = "6，部件缩略图"
        Me.获取主板SN编码出错 = "获取主板SN编码出错"
        Me.获取CPUID出错 = "获取CPUID出错"
        Me.请查看操作引导 = "请查看操作引导"
        Me.请先保存数据来源到 = "请先保存数据来源到 "
        Me.本地配置文件备份缺失 = "本地配置文件备份缺失"
        Me.代号7元素序列必须包含工号 = "代号7元素序列，必须包含工号"
        Me.请先填写参数行 = "请先填写参数行"
        Me.描述 = "描述"
        Me.请选择类目 = "请选择类目"
        Me.记录类 = "记录类"
        Me.文件类 = "文件类"
        Me.圆孔规格数量必须添加 = "圆孔、规格、数量必须添加"
        Me.请输入数量 = "请输入数量"
        Me.请输入一个大于0的整数 = "请输入一个大于0的整数"
        Me.输入错误 = "输入错误"
        Me.SW系统清单与附件清单存在重复请移除重复再试 = "SW系统清单，与附件清单存在重复，请移除重复再试"
        Me.已导出文件数量是 = "已导出文件数量是 "
        Me.请从取号系统的设置中修改到单机取号否则应配置好服务器 = "请从取号系统的设置中，修改到单机取号，否则，应配置好服务器"
        ' This value holds five lines joined by vbCrLf, with no break at the end. The property
        ' name describes only the fourth of those lines.
        Me.查不到订单信息的联络方式将不做处理 = "忘记密码，请查邮件" & vbCrLf &
                    "退货、或已经试用过的用户，SWTDO不再提供服务" & vbCrLf &
                    "其他异常，需要客服协助" & vbCrLf &
                    "请仅使用下单邮件或联系电商，查不到订单信息的联络方式将忽略" & vbCrLf &
                    "我们付费用户Q群（87654321），将有更高的沟通效率"
        Me.您已超过最大下载次数限制 = "您已超过最大下载次数限制"
        Me.注册成功您的手机验证码也是SWTDO登录密码 = "注册成功，您的手机验证码，也是SWTDO登录密码"
        ' The leading space keeps a countdown number placed before the text apart from it, so 60
        ' followed by this value reads 60 秒后，重新发送.
        Me.秒后重新发送 = " 秒后，重新发送"
        Me.获取验证码 = "获取验证码"
        Me.验证码不合法 = "验证码不合法"
        Me.邮箱地址不合法 = "邮箱地址不合法"
        Me.手机号码不合法 = "手机号码不合法"
        Me.防火墙为何报警URL = "https://www.lorviro.example/thread-11700-1-1.html"
        Me.验证码也是TDO登录密码 = "手机验证码，也是TDO登录密码"
        Me.选型加速 = "选型加速"
        Me.SWTDO安装引导文件名 = "SWTDO安装引导"
        ' 安装引导文本 is one literal built from many pieces joined by vbCrLf. It ends with a line of
        ' slashes and a final vbCrLf, so anything added after it starts on a new line. The
        ' indentation inside lines comes from leading spaces in each piece. The paths in it keep
        ' single backslashes, since a VB literal does not treat the backslash as an escape.
        Me.安装引导文本 = "1，Setup.exe是安装文件" & vbCrLf &
                    "   修改安装路径：" & vbCrLf &
                    "      C:\PrisavexTech\SWTDO SYSTEM\" & vbCrLf &
                    "   修改为" & vbCrLf &
                    "      D:\PrisavexTech\SWTDO SYSTEM\" & vbCrLf &
                    "   （或其他非系统盘），所有步骤""下一步""至安装完成）" & vbCrLf &
                    "2，启动sw，指导与激活-单机注册 或 账号登陆" & vbCrLf &
                    "   特别提示：获得本地激活码，或网络账号后，仍需做sw系统初始化才能正常应用，启动SW-工具-SWTDO初始化-系统初始化" & vbCrLf &
                    "3，微信操作手册：tdo_manual_demo" & vbCrLf &
                    "4，学习指导" & vbCrLf &
                    "   方案一（推荐）：在线文档置顶的3篇《属性配置设计表》《定制你的企业模板》，最重点《核心操作(应动手练习)》中文解说" & vbCrLf &
                    "   https://www.prisavex-tech.example/exportsystem2022/help" & vbCrLf &
                    "   方案二：北京岚月科技的抖音、B站的视频合集" & vbCrLf &
                    "5，必读！必读！你一定会问的操作" & vbCrLf &
                    "   ①PDF输出空白" & vbCrLf &
                    "   https://www.lorviro.example/thread-10476-1-1.html" & vbCrLf &
                    "   ②类似于修改初始序号，机械锁等，发现问题，TDO的操作界面，都有在线文档，Ctrl+F是浏览器搜索。我们一直在总结用户问题，有必要的问题，都会反应在在线文档上" & vbCrLf &
                    "6，(已下单用户限定)异常、BUG处理，第一，先请升级（注意看版号，所有窗体标题都有版号，我们只处理最新版的问题）。" & vbCrLf &
                    "   https://www.lorviro.example/thread-11071-1-1.html" & vbCrLf &
                    "   解决不了，请添加QQ：12345678联系技术：（仅解决安装、Bug至正常使用，不提供操作指导，电商客服更无能力操作指导；QQ群87654321，暂无其他交流群，通常有问必答，有一些工具原理，我们也只在Q群发布）" & vbCrLf &
                    "   BUG反馈，回购减免。https://www.lorviro.example/thread-11664-1-1.html" & vbCrLf &
                    "7，本软有软著，有商标，全UI艺术版权，均为我司北京岚月科技有限公司独家持有，请仅在法律允许范围内使用。" & vbCrLf &
                    "   本软系正版，符合任何企业法务要求，任何防火墙异常提示，皆为误判。https://www.lorviro.example/thread-11700-1-1.html" & vbCrLf &
                    "8，带货分成，https://www.prisavex-tech.example/tdodh" & vbCrLf &
                    "   基础分成30%，第六份，35%，第11份，分成40%...最多未税45%（单机每单188，网络终生569）。超过5单，请联系客服了解细则" & vbCrLf &
                    "////////////////////////////////////////" & vbCrLf

    End Sub
End Class
