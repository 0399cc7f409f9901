Option Explicit On

Partial Public Class Word_list


    ''' <summary>
    ''' Every member here is a Shared auto-implemented String property. Each holds one value for the
    ''' whole application domain, and the last assignment wins for every reader. Each is Nothing
    ''' until some code assigns it, and nothing in this class supplies a default or trims or checks
    ''' a value.
    ''' </summary>
    Public Shared Property 请明日再试 As String
    Public Shared Property 请重启 As String
    Public Shared Property 请重启软件 As String
    Public Shared Property 月付订单无法注册当前计算机 As String

    ''' <summary>
    ''' A read before assignment gives Nothing. The &amp; operator treats Nothing as an empty
    ''' string, so a missing entry shows as blank text. Calling a member such as Length or Replace
    ''' on it throws NullReferenceException.
    ''' </summary>
    Public Shared Property 已退出 As String
    Public Shared Property 登录成功 As String
    Public Shared Property 登录失败 As String
    Public Shared Property 注销设备失败 As String
    Public Shared Property 发现新版本 As String
    Public Shared Property 许可验证失败 As String
    Public Shared Property 原始密码不能为空 As String
    Public Shared Property 新密码不能为空 As String
    Public Shared Property 两次密码输入不一致 As String
    Public Shared Property 注册成功 As String
    Public Shared Property 注册失败 As String
    Public Shared Property 请重新登陆 As String

    ''' <summary>
    ''' 请勿重复 and 请勿重复使用 are stored separately. Assigning one leaves the other as it was.
    ''' </summary>
    Public Shared Property 请勿重复 As String
    Public Shared Property 项目卡标题 As String
    Public Shared Property 项目卡标题企业版 As String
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

    Public Shared Property 部件系统 As String
    Public Shared Property 部件系统说明 As String
    Public Shared Property Prod中心 As String
    Public Shared Property Prod中心说明 As String
    Public Shared Property 备份系统 As String
    Public Shared Property 备份系统说明 As String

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

    Public Shared Property 外挂系统 As String
    Public Shared Property 外挂系统说明 As String
    Public Shared Property 打开路径 As String
    Public Shared Property 打开路径说明 As String
    Public Shared Property 路径批处理 As String
    Public Shared Property 路径批处理说明 As String

    Public Shared Property 环境自检 As String
    Public Shared Property 环境自检说明 As String
    Public Shared Property 引用修复 As String
    Public Shared Property 引用修复说明 As String

    Public Shared Property 智能AI As String
    Public Shared Property 智能AI说明 As String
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

    Public Shared Property 检入 As String
    Public Shared Property 检入说明 As String

    Public Shared Property 检出 As String
    Public Shared Property 检出说明 As String
    Public Shared Property 类库 As String
    Public Shared Property 类库说明 As String

    Public Shared Property 记事本 As String
    Public Shared Property 记事本说明 As String

    Public Shared Property SWTDO初始化 As String
    Public Shared Property SWTDO企业版 As String

    Public Shared Property SWTDO数据库网络 As String
    Public Shared Property 数据库网络 As String
    Public Shared Property 数据库网络说明 As String
    Public Shared Property 模块注册 As String
    Public Shared Property 模块注册说明 As String
    Public Shared Property 系统初始化 As String
    Public Shared Property 系统初始化说明 As String
    Public Shared Property 数据后台 As String
    Public Shared Property 数据后台说明 As String


    Public Shared Property 圆孔统计 As String
    Public Shared Property 圆孔统计说明 As String
    Public Shared Property 实体清单 As String
    Public Shared Property 实体清单说明 As String

    Public Shared Property 注册 As String

    Public Shared Property 提示 As String
    Public Shared Property 本命令仅适用于装配和零件 As String
    Public Shared Property 本命令仅适用于装配 As String
    Public Shared Property 完成 As String
    Public Shared Property 零件 As String

    Public Shared Property 已写入剪贴板 As String
    Public Shared Property 属性格式化对工程图说明 As String
    Public Shared Property 如属性已存在值是否保留原值 As String
    Public Shared Property 格式优先原则 As String
    Public Shared Property 注意 As String
    ''' <summary>
    ''' The numbered line properties are independent values (行1/行2 here, 行0 to 行6 below, and the
    ''' same for the 提示行 and 说明行 sets further down). The digits exist only in the names. Nothing
    ''' here joins the lines or requires every line of a set to be assigned.
    ''' </summary>
    Public Shared Property 文件占用提示行1 As String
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
    Public Shared Property 本命令仅适用于工程图环境 As String
    Public Shared Property 无工程图 As String

    Public Shared Property 请校验模板完整性 As String
    Public Shared Property 当前Windwos账户并非管理员组 As String
    Public Shared Property 当前项目的SW文件夹路径不存在 As String
    Public Shared Property 要关闭其他文档吗 As String
    Public Shared Property 必须关闭所有文档才可执行 As String
    Public Shared Property ISsheet判断 As String
    ''' <summary>
    ''' This value, 钣金厚度 and 钣金厚 are three separate properties. Changing one does not change the
    ''' others.
    ''' </summary>
    Public Shared Property 用钣金厚度属性判断是否钣金的判断词 As String

    Public Shared Property 网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 As String

    Public Shared Property 当前项目文件夹内存在只读文件 As String

    Public Shared Property 服务器接口无效 As String
    Public Shared Property 零件多实体着色提示 As String


    ''' <summary>
    ''' The design library paths are plain strings. Nothing here checks that a path exists, is
    ''' absolute or ends with a separator. Joining them with Path.Combine avoids depending on a
    ''' trailing separator.
    ''' </summary>
    Public Shared Property SW设计库路径 As String

    Public Shared Property OneFile路径 As String
    Public Shared Property 设计库零件路径 As String
    Public Shared Property 设计库装配路径 As String
    Public Shared Property 设计库A4P路径 As String
    Public Shared Property 设计库w文件模板路径 As String
    Public Shared Property 设计库BOM路径 As String
    Public Shared Property 设计库自定义属性文件路径 As String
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
    Public Shared Property 设计库s设计库路径 As String
    Public Shared Property 设计库c常用尺寸路径 As String
    Public Shared Property 设计库h焊件轮廓路径 As String
    Public Shared Property 设计库z自定义属性文件路径 As String
    Public Shared Property 设计库c冲孔表路径 As String

    Public Shared Property 设计库DWG映射路径 As String
    Public Shared Property 设计库DWG库路径 As String
    Public Shared Property 设计库S设置复制路径 As String
    Public Shared Property 设计库w外挂路径 As String
    Public Shared Property 设计库b钣金折弯系数表路径 As String
    Public Shared Property Resources路径 As String
    Public Shared Property Resources自定义属性文件夹路径 As String


    ''' <summary>
    ''' The project subfolder values get no checks either. An empty or relative value is kept
    ''' exactly as assigned.
    ''' </summary>
    Public Shared Property 项目路径报价单 As String
    Public Shared Property 项目路径开发资料 As String
    Public Shared Property 项目路径照片 As String
    Public Shared Property 项目路径设计参考 As String
    Public Shared Property 项目路径其他文件 As String
    Public Shared Property 项目路径报告 As String
    Public Shared Property 项目路径专利 As String


    ''' <summary>
    ''' The template file paths are only text, so a missing file is not noticed when the value is
    ''' set.
    ''' </summary>
    Public Shared Property DWG映射模板文件路径 As String
    Public Shared Property 零件DOT模板文件路径 As String
    Public Shared Property 装配体DOT模板文件路径 As String

    Public Shared Property MEzbw_工程图属性模板模板文件路径 As String
    Public Shared Property MEzbw_焊件属性模板模板文件路径 As String
    Public Shared Property MEzbw_零件属性模板模板文件路径 As String
    Public Shared Property MEzbw_装配体属性模板模板文件路径 As String
    Public Shared Property 修订表模板文件路径 As String
    Public Shared Property 绘图标准模板文件路径 As String
    Public Shared Property Part标准模板文件路径 As String
    Public Shared Property 全方程BOM表模板文件路径 As String
    Public Shared Property 去质量参数全方程BOM表模板文件路径 As String

    Public Shared Property 折弯系数表模板文件路径 As String
    Public Shared Property 冲孔表模板文件路径 As String

    Public Shared Property 混合实体全参数切割清单模板文件路径 As String


    Public Shared Property 打包提示行1 As String
    Public Shared Property 打包提示行2 As String
    Public Shared Property 没有活动文档 As String
    Public Shared Property 提示保存 As String
    Public Shared Property 已打包到 As String
    Public Shared Property 的配置 As String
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
    Public Shared Property 文件名yyyyMMddHHmmss As String
    Public Shared Property 数据库yyyyMMddHHmmss As String
    Public Shared Property 短日期yyyyMMdd As String
    Public Shared Property 邮件地址填写错误将无法接收登录密码 As String
    Public Shared Property 如无误请确定 As String
    Public Shared Property 邮件单号下单途径出错将造机器码错误应细致检查 As String
    Public Shared Property 如新增模块注册 As String
    Public Shared Property 提示激活 As String
    Public Shared Property 提示使用Datacontrol激活 As String
    Public Shared Property 当前版本 As String
    Public Shared Property 全新安装准备 As String
    Public Shared Property 请选择支付途径和输入订单号及下单邮件 As String
    Public Shared Property 接下来请于windows控制面板卸载本软 As String
    Public Shared Property 请先选择原项目路径 As String
    Public Shared Property 新旧路径必选 As String

    Public Shared Property 对SW的文件引用机制不够了解 As String
    Public Shared Property 无生产文件导出请检查生产文件是否存放于Prod As String
    Public Shared Property 如修改安装路径 As String
    Public Shared Property 数据后台不支持缩略图导出 As String
    ''' <summary>
    ''' 实际导出文件数量为 and its 2, 3 and 4 siblings are four unrelated values. The suffix digits carry no
    ''' meaning in code.
    ''' </summary>
    Public Shared Property 实际导出文件数量为 As String
    Public Shared Property 实际导出文件数量为2 As String
    Public Shared Property 实际导出文件数量为3 As String
    Public Shared Property 实际导出文件数量为4 As String
    Public Shared Property 邮件发送成功 As String
    Public Shared Property 邮件发送失败 As String

    Public Shared Property 请先登录网络账号 As String
    Public Shared Property 请输入问题或意见 As String


    Public Shared Property 单机激活已完成请勿重复激活 As String
    Public Shared Property 退出 As String
    Public Shared Property 刹车 As String
    Public Shared Property 批处理已强制中断 As String
    Public Shared Property 左键刹车右键菜单 As String
    Public Shared Property 自动备份运行中 As String

    ''' <summary>
    ''' The table field values are only strings. Nothing ties any of them to a real column, grid or
    ''' stored record, so a changed value is not checked against data already saved under the old
    ''' name.
    ''' </summary>
    Public Shared Property 外挂表字段_名称 As String
    Public Shared Property 外挂表字段_对象 As String
    Public Shared Property 外挂表字段_工具分类 As String
    Public Shared Property 外挂表字段_模块名 As String
    Public Shared Property 外挂表字段_说明 As String
    Public Shared Property 外挂表字段_工具路径 As String
    Public Shared Property 外挂表字段_类型 As String
    Public Shared Property Prod表字段_清单名称 As String
    ''' <summary>
    ''' These unprefixed 表字段_ values are kept apart from the plain 代号, 名称, 配置 and 部件分类 properties.
    ''' Setting one pair member does not set the other.
    ''' </summary>
    Public Shared Property 表字段_代号 As String
    Public Shared Property 表字段_名称 As String
    Public Shared Property 表字段_配置 As String
    Public Shared Property 表字段_部件分类 As String
    Public Shared Property Prod表字段_版本 As String

    ''' <summary>
    ''' The Prod表字段_ values are separate from the same-word plain properties such as 数量, 设计者, 来源 and
    ''' 型号.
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
    Public Shared Property 置顶展开面 As String
    Public Shared Property Part表字段_更新时间 As String
    Public Shared Property 已钉住 As String
    Public Shared Property 已悬浮 As String

    ''' <summary>
    ''' The Part表字段_ values have no link to the Prod表字段_ values. For example, Part表字段_路径 and
    ''' Prod表字段_路径 are independent, and the two may hold the same text or different text.
    ''' </summary>
    Public Shared Property Part表字段_备用1 As String
    Public Shared Property Part表字段_备用2 As String
    Public Shared Property Part表字段_参数串 As String
    Public Shared Property Part表字段_路径 As String
    Public Shared Property Part表字段_已参数化 As String

    ''' <summary>
    ''' The Parm values are separate from the plain 尺寸名, 尺寸值, 配置 and 缩略图 properties and from the
    ''' 参数化系统Dgv列头_ values.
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
    Public Shared Property Parm下限 As String
    Public Shared Property Parm上限 As String
    Public Shared Property Parm增量 As String
    Public Shared Property Parm方程式 As String
    Public Shared Property Parm参数化部件 As String
    Public Shared Property Parm可压缩实例 As String
    Public Shared Property Parm多配置实例 As String
    Public Shared Property 不符合增量指定推荐设置为 As String

    ''' <summary>
    ''' The 备份表字段_ values follow the same rule as the other field values. Nothing here stops two of
    ''' them from holding the same text.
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
    ''' The dgvcutlist字段_ values are separate from 属性名, 属性值 and 切割清单项目名. Renaming one leaves the
    ''' others unchanged.
    ''' </summary>
    Public Shared Property dgvcutlist字段_部件路径 As String
    Public Shared Property dgvcutlist字段_切割清单项目名 As String
    Public Shared Property dgvcutlist字段_属性名 As String
    Public Shared Property dgvcutlist字段_属性值 As String

    Public Shared Property 未选择任何数据 As String
    Public Shared Property 没有记录不能导出数据 As String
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

    Public Shared Property 系统备份完成通知 As String
    Public Shared Property 系统备份失败通知 As String
    Public Shared Property 系统还原完成通知 As String
    Public Shared Property 系统还原失败通知 As String
    Public Shared Property 本命令不可独立运行 As String
    Public Shared Property 断网提示 As String
    Public Shared Property 未连接网络 As String
    Public Shared Property 正在使用代理服务器 As String
    Public Shared Property ﾕｰｻﾞﾃﾞｰﾀ正確 As String
    Public Shared Property 更新情報準備中 As String
    Public Shared Property 未检查到任何更新 As String
    Public Shared Property 该版本 As String
    Public Shared Property 已是最新版本 As String
    Public Shared Property 当前最新版本为 As String
    Public Shared Property 即将下载 As String
    Public Shared Property 下载完成 As String
    Public Shared Property 更新完成 As String

    Public Shared Property 请先完成模块注册 As String
    Public Shared Property 请先完成模块预设置 As String

    Public Shared Property 请查看禁用邮件列表 As String
    Public Shared Property 提示删除SW设计库 As String

    ''' <summary>
    ''' 初始项目序号不可小于1 and 初始项目序号不可为0 are two independent texts. This class enforces no number range.
    ''' Any limit on a sequence number lives in the code that shows these messages.
    ''' </summary>
    Public Shared Property 初始项目序号不可小于1 As String
    Public Shared Property _法兰 As String
    Public Shared Property 空格法兰 As String

    Public Shared Property 请输入设计者 As String
    Public Shared Property 测试项目 As String
    Public Shared Property 模板文件部署已完成 As String
    Public Shared Property 机械锁已创建 As String
    Public Shared Property 部署确认 As String
    Public Shared Property 初始项目序号不可为0 As String
    Public Shared Property 星参数必填 As String
    Public Shared Property 部件初始序号应大于最大序号 As String
    Public Shared Property 项目初始序号应大于最大序号 As String
    Public Shared Property 反对C盘 As String
    Public Shared Property 建议DE盘 As String
    Public Shared Property 提示SY系统备份 As String
    Public Shared Property 是否继续运行 As String
    Public Shared Property 务请创建一个项目 As String
    Public Shared Property 属性标签模板创建完成 As String
    Public Shared Property 初始化已完成 As String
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
    Public Shared Property SW文件夹Prod文件夹备份系统文件夹应不同 As String
    Public Shared Property 请添加No1 As String
    Public Shared Property 请检查文件区分格式 As String
    Public Shared Property 请先处理失败文件 As String
    Public Shared Property 请添加名称 As String
    Public Shared Property Prod清单创建失败失败可能原因如下 As String
    Public Shared Property 重复代号移除 As String
    Public Shared Property 预定义 As String
    Public Shared Property 计算值 As String
    Public Shared Property 请通过筛选输入Prod清单名称 As String
    Public Shared Property 无子元件被选中提示 As String
    Public Shared Property 无子元件被选中是否将装配全部子元件保存为独立文件 As String
    Public Shared Property 该部件为无附件记录 As String
    Public Shared Property 请完成初始化过程 As String
    Public Shared Property 当前文件路径是 As String
    Public Shared Property 本命令仅支持第3 As String
    Public Shared Property 本命令仅支持SW2019及以上版本 As String
    Public Shared Property SW2018以下版本应谨慎使用 As String
    Public Shared Property 缩略图并未删除 As String
    Public Shared Property 备份文件并未删除 As String
    Public Shared Property 数量大于1的部件不可刷新 As String
    Public Shared Property 移动到Prod As String
    Public Shared Property 件生产文件未经替换 As String
    Public Shared Property 是否清除Prod存储库外原文件 As String
    Public Shared Property 移动了 As String
    Public Shared Property 替换了 As String
    Public Shared Property 在SW文件同级目录发现生产文件 As String
    Public Shared Property 如果Prod存储库中已存在相同文件 As String
    Public Shared Property 仅装配下可添加数量属性 As String
    Public Shared Property 属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 As String
    Public Shared Property Prodtools不建议添加属性数量 As String
    Public Shared Property 请输入占位位数 As String

    ''' <summary>
    ''' The ProdTool_ values are independent strings. No ordering, uniqueness or length limit is
    ''' kept among them here.
    ''' </summary>
    Public Shared Property ProdTool_装配名 As String
    Public Shared Property ProdTool_短日期 As String
    Public Shared Property ProdTool_版本自定义 As String
    Public Shared Property ProdTool_TDO项目名有扩展 As String
    Public Shared Property ProdTool_TDO项目名 As String
    Public Shared Property ProdTool_文件名 As String
    Public Shared Property ProdTool_位限数 As String
    Public Shared Property ProdTool_TDO代号 As String
    Public Shared Property ProdTool_属性 As String
    Public Shared Property ProdTool_自定义 As String
    Public Shared Property ProdTool_自然数 As String
    Public Shared Property ProdTool_层级 As String
    Public Shared Property ProdTool_组件标记 As String
    Public Shared Property ProdTool_零件标记 As String
    Public Shared Property 扩展 As String
    Public Shared Property 工号 As String
    Public Shared Property 部件序号 As String
    Public Shared Property 请勿重复使用 As String
    Public Shared Property 特征字符 As String
    Public Shared Property 特征字符必填 As String
    Public Shared Property 必须包括自然数或TDO代号 As String
    Public Shared Property 请20位以内 As String
    Public Shared Property 已保存 As String
    Public Shared Property 已清除 As String
    Public Shared Property 存在重复新名称 As String
    Public Shared Property UAC设置提示 As String
    Public Shared Property 打包目标路径不为空提示 As String
    Public Shared Property 文件占用无法清除 As String
    Public Shared Property 没有粉色待修改属性 As String
    Public Shared Property 属性修改完成前禁止排序 As String
    Public Shared Property 不可为空 As String
    ''' <summary>
    ''' The yesnocancel and yesno texts are separate values. Nothing here binds either to a
    ''' particular MessageBoxButtons choice, so the caller must pick the matching buttons.
    ''' </summary>
    Public Shared Property 需要切割清单信息yesnocancel As String
    Public Shared Property 需要切割清单信息yesno As String
    Public Shared Property 本命令要求工程图与部件同名要求部件与工程图在同级目录下 As String
    Public Shared Property 没有多实体可以提取信息 As String
    Public Shared Property 批量模式将删除所有已经存在的同名工程图 As String
    Public Shared Property 请完成切割清单属性修改再做输出 As String
    Public Shared Property 文件名插入到Description As String
    Public Shared Property 在零件中是否存在对应的切割清单项目名 As String
    Public Shared Property 改写切割清单项目名不可修改其他 As String
    Public Shared Property 设计树下的错误节点选择提示 As String
    Public Shared Property 装配下暂不支持多选切割清单 As String
    Public Shared Property 项目统计使用要求 As String
    Public Shared Property 与SW文件同名的文件无需添加 As String
    Public Shared Property 请勿重复添加相同附件 As String
    Public Shared Property 附件表还未加入SW系统表 As String
    Public Shared Property 请先做项目统计 As String
    Public Shared Property 统计状态不可使用 As String
    Public Shared Property 属性名请勿包含冒号 As String
    Public Shared Property 仅支持此路径下的文件 As String
    Public Shared Property 请检查是否有无后缀文件 As String
    Public Shared Property 同名工程图已更新 As String
    Public Shared Property 路径批处理不支持添加数量 As String
    Public Shared Property 不支持TDOF2重命名 As String
    Public Shared Property 属性管理器添加数量 As String
    Public Shared Property 打开失败 As String
    Public Shared Property 存在非TDOcnv标准格式 As String
    Public Shared Property 存在文件区分避让 As String
    Public Shared Property 只读文件被跳过 As String
    Public Shared Property 部分文件无法获取缩略图 As String
    Public Shared Property 请检查该文件切割清单属性因无法通过表达式提取属性值 As String
    Public Shared Property 无焊件可输出 As String
    Public Shared Property 不符合执行条件未执行 As String
    Public Shared Property 请勿重复添加相同尺寸 As String
    Public Shared Property 必须给参数尺寸命名 As String
    Public Shared Property 无代号不可入库 As String
    Public Shared Property 勾选 As String
    Public Shared Property 尺寸名 As String
    Public Shared Property 尺寸值 As String
    Public Shared Property 尺寸备注 As String

    Public Shared Property 主参 As String
    Public Shared Property 缩略图 As String
    Public Shared Property 图片路径 As String
    Public Shared Property 仅允许数字 As String
    Public Shared Property 请检查邮件已输入的激活码长度不够 As String
    Public Shared Property 配置文件保存成功请重启软件 As String
    Public Shared Property 如对顶级装配运行请取消选中 As String
    Public Shared Property 应注意检查数量等属性 As String
    Public Shared Property 代号属性将根据预设批量赋予 As String
    Public Shared Property Prod刷新警告 As String
    Public Shared Property 请选择切割清单项目对应文件名 As String
    Public Shared Property 切割清单项目名同名图纸不存在 As String
    Public Shared Property 切割清单项目名同名图纸不存在提示 As String
    Public Shared Property 工程图不存在提示 As String
    Public Shared Property 部件不存在提示 As String
    Public Shared Property 单机激活许可导入失败提示 As String
    Public Shared Property 用户信息导入失败提示 As String
    Public Shared Property 用户机器码ID导入失败提示 As String
    Public Shared Property 许可证明文件内容行0 As String
    Public Shared Property 许可证明文件内容行1 As String
    Public Shared Property 许可证明文件内容行2 As String
    Public Shared Property 机器码获取存在问题 As String
    Public Shared Property 统计表 As String
    Public Shared Property 属性调整表 As String
    Public Shared Property 无切割清单可统计 As String
    Public Shared Property 请先完成切割清单格式化 As String
    Public Shared Property 属性集群 As String
    Public Shared Property 正确的低版本部件引用使用提示 As String
    Public Shared Property 没有待修复黄色标记部件 As String

    Public Shared Property 备份部件将全部设置为只读知悉 As String
    Public Shared Property 应知悉当前设定为组队模式 As String
    Public Shared Property 发现Prod中存在上述旧版文件是否覆盖 As String
    Public Shared Property 是否删除根目录输出文件 As String
    Public Shared Property 请仅使用本命令导出模板 As String
    Public Shared Property 选型加速Excel模板 As String
    Public Shared Property 紧固件Excel模板 As String
    Public Shared Property 输入有误请重新输入 As String
    Public Shared Property 请输入下单邮件地址 As String
    ''' <summary>
    ''' Like every member here, 默认配置名 is empty only if assigned as empty; otherwise it is Nothing,
    ''' and the two behave differently under String.Equals and member calls.
    ''' </summary>
    Public Shared Property 默认配置名 As String
    Public Shared Property 文件区分 As String
    Public Shared Property 版本 As String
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
    Public Shared Property 文件名 As String
    Public Shared Property 文件夹名 As String
    Public Shared Property 数量 As String


    '统计和格式调整
    Public Shared Property 评估值_更名用 As String

    '--------智能更名的后续
    Public Shared Property 文件名的中文字符_添加用 As String
    ''' <summary>
    ''' 切割清单项目名 is distinct from 同项目名 and 切割清单项目对应文件名 below. Each must be assigned on its own.
    ''' </summary>
    Public Shared Property 切割清单项目名 As String

    Public Shared Property 请选择有效行后重新执行 As String
    Public Shared Property 系统属性不可删除 As String
    ''' <summary>
    ''' The measure names from here down (边界框, 切割长度, 质量, 长度 and the 小计 and 总 forms) are each stored
    ''' once. Nothing derives one from another or checks that they differ.
    ''' </summary>
    Public Shared Property 边界框长度 As String
    Public Shared Property 边界框宽度 As String
    Public Shared Property 钣金厚度 As String
    Public Shared Property 边界框区域 As String
    Public Shared Property 边界框区域空白 As String
    Public Shared Property 切割长度外部 As String
    Public Shared Property 切割长度内部 As String
    Public Shared Property 切除 As String
    Public Shared Property 折弯 As String
    Public Shared Property 折弯系数 As String
    Public Shared Property 材料 As String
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

    Public Shared Property 说明 As String

    Public Shared Property 折弯半径 As String
    Public Shared Property 表面处理 As String
    Public Shared Property Cost总成本 As String
    Public Shared Property 切割清单注解 As String
    Public Shared Property 材质未指定 As String
    ''' <summary>
    ''' 按加工 and 按焊接 have no tie to the 加工 and 焊接 properties in the 文件区分 group. The same word can be
    ''' assigned different texts in each place.
    ''' </summary>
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
    Public Shared Property 工作区部件序号项目序号已锁定 As String
    Public Shared Property 未锁定请使用系统初始化 As String
    Public Shared Property 请使用智能更名或取号系统更名 As String
    Public Shared Property 格式合法 As String
    Public Shared Property 请选择待编辑的项目打包或另存 As String
    Public Shared Property 当前项目路径是 As String
    Public Shared Property 点此可将部件打包至 As String
    Public Shared Property SWTDO As String
    Public Shared Property 初始化步骤 As String
    Public Shared Property 模板文件有缺失 As String
    Public Shared Property 请检查以下文件是否丢失 As String
    Public Shared Property 模板文件完整 As String
    Public Shared Property 检测数据库 As String
    Public Shared Property 修复完成 As String
    Public Shared Property 提示已处于工作区 As String
    Public Shared Property 检测数据库提示 As String
    Public Shared Property 件虚拟部件不受支持 As String
    Public Shared Property 件压缩或轻量化部件不受支持 As String
    Public Shared Property 件Toolbox不受支持 As String
    Public Shared Property 件非sw文件不受支持 As String
    Public Shared Property 星等轴测 As String
    Public Shared Property 星前视 As String
    Public Shared Property 清单名称务必请添加 As String
    Public Shared Property 要求代号属性唯一 As String
    Public Shared Property 要求文件名具有代号 As String
    Public Shared Property 要求部件要在工作区 As String
    Public Shared Property 更新了 As String
    Public Shared Property 条Prod生产清单数据 As String
    Public Shared Property 条Part部件数据 As String
    Public Shared Property 提示没有项目目录没有Prod As String
    Public Shared Property SW类型文件不可添加 As String
    Public Shared Property 代号不可为空 As String
    Public Shared Property 部件标签 As String
    Public Shared Property 请输入标签名称 As String
    Public Shared Property 标签已存在 As String
    Public Shared Property 标签未输入或不存在 As String
    Public Shared Property 请输入变更说明 As String
    Public Shared Property 不可使用以下符号 As String
    Public Shared Property 请添加文件再执行 As String
    Public Shared Property 请选择执行命令 As String
    Public Shared Property 请选择路径 As String
    Public Shared Property 不支持该方法 As String
    Public Shared Property 请输入名称 As String
    Public Shared Property 请先选择工具 As String
    Public Shared Property 请检查工具路径是否存在 As String
    Public Shared Property 应用对象必须 As String
    Public Shared Property 请选择类型 As String
    Public Shared Property 仅记录不上传 As String
    Public Shared Property 文件已复制到 As String
    Public Shared Property 可路径批处理的宏命令 As String
    Public Shared Property 不可路径批处理的宏 As String
    Public Shared Property 指定宏文件不存在 As String
    Public Shared Property 宏运行说明行1 As String
    Public Shared Property 宏运行说明行2 As String
    Public Shared Property 宏运行说明行3 As String
    Public Shared Property 宏运行说明行4 As String
    Public Shared Property 宏运行说明行5 As String
    Public Shared Property 本程序无反病毒防护功能 As String
    Public Shared Property 警告 As String
    Public Shared Property 请在SW中完成文件部署 As String
    Public Shared Property 执行路径不存在 As String
    Public Shared Property 路径批处理完成 As String
    Public Shared Property 零件图 As String
    Public Shared Property 装配图 As String
    Public Shared Property 工程图 As String
    Public Shared Property 零件和装配 As String
    Public Shared Property 请先输入网址名称 As String
    Public Shared Property 请输入网址如 As String
    Public Shared Property 关键字务必请输入 As String
    Public Shared Property 未找到该文件或记录 As String

    Public Shared Property Prod系统的文件导出工具要求文件夹提示 As String
    Public Shared Property 请选择孔面 As String
    Public Shared Property 请选择钣金零件的面 As String
    Public Shared Property 请先启动SW As String
    Public Shared Property 请先启动SW并打开零件或装配 As String
    Public Shared Property SW仅支持装配另存装配 As String
    Public Shared Property 本命令仅支持零件或装配另存 As String
    Public Shared Property 升版仅添加版本属性其他属性将保持原值 As String
    Public Shared Property 仅标准格式文件支持升版更名 As String
    Public Shared Property 升级版本文件名将不被修改应知悉 As String
    Public Shared Property 请输入文件名 As String
    Public Shared Property 仅支持单选 As String
    Public Shared Property 是要对当前装配运行吗 As String
    Public Shared Property 文件区分的输入要求 As String

    '---------文件区分
    Public Shared Property 成品 As String
    ''' <summary>
    ''' Together with 成品, the 文件区分 group is a run of unrelated properties. Nothing here lists them
    ''' as a set, fixes their order or prevents two of them from holding the same text.
    ''' </summary>
    Public Shared Property 组件 As String
    Public Shared Property 采购 As String
    Public Shared Property 钣金 As String
    Public Shared Property 加工 As String
    Public Shared Property 焊接 As String
    Public Shared Property 注塑 As String
    Public Shared Property 压铸 As String
    Public Shared Property 打印 As String
    Public Shared Property 示意 As String
    Public Shared Property 通用 As String
    Public Shared Property 电气 As String
    Public Shared Property 气路 As String
    Public Shared Property 共享 As String
    Public Shared Property 仿真 As String
    '-----对序与不对序
    Public Shared Property 必须包括部件序号 As String


    Public Shared Property 紧固件 As String
    Public Shared Property 通过 As String
    Public Shared Property 不过 As String
    Public Shared Property 获取尺寸参数失败 As String
    Public Shared Property 件部件选中失败 As String
    Public Shared Property 重复添加的部件被跳过 As String
    Public Shared Property 请录入完整主参 As String
    Public Shared Property 网络账户权限与当前TDO软件版本不匹配 As String

    Public Shared Property 还未配置网络请完成数据库网络后再次尝试 As String
    Public Shared Property 未选中单元格 As String
    Public Shared Property 存在重复的 As String
    Public Shared Property 应先执行前一步校验 As String
    Public Shared Property 禁止修改SW系统专属名词 As String
    Public Shared Property 请先配置网络 As String
    Public Shared Property 方程尺寸所在部件不存在或被压缩无法校验 As String
    Public Shared Property 不存在该部件 As String
    Public Shared Property 压缩实例中被警告部件已存在于参数部件表必须移除 As String
    Public Shared Property 运算完成 As String
    Public Shared Property 未经运算 As String
    Public Shared Property 应用 As String
    Public Shared Property 运算 As String
    Public Shared Property 请输入管理密码 As String
    Public Shared Property 密码 As String
    Public Shared Property 请再次输入密码 As String
    Public Shared Property Excel中无内容或与本装配并不配对 As String
    Public Shared Property 没有已参数化部件 As String
    ''' <summary>
    ''' The 参数化系统Dgv列头_ values are column header texts kept apart from Parm配置, Parm多配置实例 and
    ''' Parm顶级路径. Changing a header does not change the matching Parm value.
    ''' </summary>
    Public Shared Property 参数化系统Dgv列头_配置 As String
    Public Shared Property 参数化系统Dgv列头_多配置实例 As String
    Public Shared Property 参数化系统Dgv列头_顶级路径 As String
    Public Shared Property 输入1为压缩输入0为解压 As String
    Public Shared Property 输入不一致请重新输入 As String
    Public Shared Property 根类目文件夹名 As String
    ''' <summary>
    ''' The URL properties are stored as String, not Uri, so no scheme or format is checked on
    ''' assignment. Passing a malformed value to the Uri constructor throws UriFormatException, and
    ''' passing Nothing throws ArgumentNullException.
    ''' </summary>
    Public Shared Property 数学表达式URL As String
    Public Shared Property 在线视频URL As String
    Public Shared Property 在线文档URL As String
    Public Shared Property 更新说明URL As String
    Public Shared Property 数模商城URL As String
    Public Shared Property 外挂市场URL As String
    Public Shared Property 外挂系统在线文档URL As String
    Public Shared Property 版本对比URL As String
    Public Shared Property 组队取号URL As String
    Public Shared Property 取号在线文档URL As String
    Public Shared Property 安装升级注意事项在线文档URL As String
    Public Shared Property 数据后台在线文档URL As String
    Public Shared Property 初始化操作在线文档URL As String
    Public Shared Property 机械锁不可修改在线文档URL As String
    Public Shared Property 属性管理器在线文档URL As String
    Public Shared Property 环境自检在线文档URL As String
    Public Shared Property 其他在线文档URL As String
    Public Shared Property 备份系统在线文档URL As String
    Public Shared Property 部件系统在线文档URL As String
    Public Shared Property Prod在线文档URL As String
    Public Shared Property 路径批处理在线文档URL As String

    ''' <summary>
    ''' The purchase, download and service links follow the same rule. An empty value is kept as an
    ''' empty string and is not replaced by any default here.
    ''' </summary>
    Public Shared Property 购买URL As String
    Public Shared Property 升级下载TDO1URL As String
    Public Shared Property 升级下载TDO2URL As String
    Public Shared Property 升级下载TDO3URL As String
    Public Shared Property 建议URL As String
    Public Shared Property 拓展包URL As String
    Public Shared Property 什么叫单机激活URL As String

    Public Shared Property 公告URL As String
    Public Shared Property AI_kimi_URL As String
    Public Shared Property AI_wenxinyyiyan_URL As String
    Public Shared Property 智能更名输出结果URL As String
    Public Shared Property 创建三视图在线文档URL As String
    Public Shared Property TDO辞典URL As String
    Public Shared Property 集成式与接口式的区别URL As String
    Public Shared Property 实体清单在线文档URL As String
    Public Shared Property 安装包URL As String
    Public Shared Property 服务器列表URL As String
    Public Shared Property 共享类库在线文档URL As String
    Public Shared Property 圆孔统计在线文档URL As String
    Public Shared Property 组队模块在线文档URL As String


    ''' <summary>
    ''' The 批处理 texts are independent of the feature name texts such as 工程图输出 and 引用修复. Renaming a
    ''' feature does not rename its batch entry.
    ''' </summary>
    Public Shared Property 批处理PDF与DWG导出 As String
    Public Shared Property 批处理替换图框 As String
    Public Shared Property 批处理工程图绘图标准 As String
    Public Shared Property 批处理引用修复 As String
    Public Shared Property 批处理智能更名 As String

    Public Shared Property 批处理保存STEP As String
    Public Shared Property 批处理钣金展开 As String
    Public Shared Property 批处理部件入库 As String
    Public Shared Property 批处理钣金排版工程图 As String

    Public Shared Property 批处理部件绘图标准 As String
    Public Shared Property 批处理部件缩略图 As String
    Public Shared Property 获取主板SN编码出错 As String
    Public Shared Property 获取CPUID出错 As String
    Public Shared Property 请查看操作引导 As String

    Public Shared Property 请先保存数据来源到 As String

    Public Shared Property 本地配置文件备份缺失 As String
    Public Shared Property 代号7元素序列必须包含工号 As String

    Public Shared Property 请先填写参数行 As String '请先填写参数行：部件尺寸、长度
    Public Shared Property 描述 As String
    Public Shared Property 请选择类目 As String

    Public Shared Property 记录类 As String
    Public Shared Property 文件类 As String

    Public Shared Property 圆孔规格数量必须添加 As String

    Public Shared Property 请输入数量 As String
    ''' <summary>
    ''' 请输入一个大于0的整数 is only a message. No numeric check exists in this class, so zero, negative or
    ''' non-numeric input has to be rejected by the caller.
    ''' </summary>
    Public Shared Property 请输入一个大于0的整数 As String
    Public Shared Property 输入错误 As String

    Public Shared Property SW系统清单与附件清单存在重复请移除重复再试 As String
    Public Shared Property 已导出文件数量是 As String


    Public Shared Property 请从取号系统的设置中修改到单机取号否则应配置好服务器 As String

    Public Shared Property 查不到订单信息的联络方式将不做处理 As String
    Public Shared Property 您已超过最大下载次数限制 As String
    Public Shared Property 注册成功您的手机验证码也是SWTDO登录密码 As String

    ''' <summary>
    ''' If this text is shown after a number, the caller supplies the number. Concatenating with
    ''' &amp; while this value is Nothing leaves only the number.
    ''' </summary>
    Public Shared Property 秒后重新发送 As String
    Public Shared Property 获取验证码 As String
    Public Shared Property 验证码不合法 As String
    Public Shared Property 邮箱地址不合法 As String
    Public Shared Property 手机号码不合法 As String
    Public Shared Property 防火墙为何报警URL As String
    Public Shared Property 验证码也是TDO登录密码 As String
    Public Shared Property 选型加速 As String

    ''' <summary>
    ''' The installation guide file name and its text are two separate values. Setting the name does
    ''' not load or set 安装引导文本.
    ''' </summary>
    Public Shared Property SWTDO安装引导文件名 As String

    Public Shared Property 安装引导文本 As String


End Class
