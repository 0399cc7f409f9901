Partial Public Class Word_list

    ''' <summary>
    ''' Every member here is an auto-implemented Shared String property with a public setter and no
    ''' locking. Each one holds Nothing until code assigns it, so calling a String method on a text
    ''' that was never set throws a NullReferenceException. One assignment replaces the text for
    ''' every reader in the process. Switching language therefore means reassigning each property,
    ''' and any property skipped keeps its previous value.
    ''' </summary>
    Public Shared Property Part表字段_备用2 As String

    Public Shared Property Part表字段_参数串 As String

    Public Shared Property Part表字段_路径 As String

    Public Shared Property Part表字段_已参数化 As String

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

    Public Shared Property 备份表字段_缩略图 As String

    Public Shared Property 备份表字段_关键词 As String

    Public Shared Property 备份表字段_重要等级 As String

    Public Shared Property 备份表字段_变更时间 As String

    Public Shared Property 备份表字段_变更内容 As String

    Public Shared Property 备份表字段_打包路径 As String

    Public Shared Property 备份表字段_项目名称 As String

    Public Shared Property 备份表字段_图片路径 As String

    Public Shared Property 迁移后的项目仅可通过DataControl导出生产文件 As String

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

    ''' <summary>
    ''' The three hint lines are independent properties. A language switch must assign all three, or
    ''' the lines can end up holding different languages.
    ''' </summary>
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

    Public Shared Property 初始项目序号不可小于1 As String

    Public Shared Property _法兰 As String

    ''' <summary>
    ''' _法兰 and 空格法兰 are two separate members. The leading underscore is just part of the name, and
    ''' _法兰 is Public like the rest.
    ''' </summary>
    Public Shared Property 空格法兰 As String

    Public Shared Property 请输入设计者 As String

    Public Shared Property 测试项目 As String

    Public Shared Property 模板文件部署已完成 As String

    Public Shared Property 机械锁已创建 As String

    Public Shared Property 部署确认 As String

    ''' <summary>
    ''' 初始项目序号不可为0 and 初始项目序号不可小于1 are separate values. Assigning one leaves the other unchanged.
    ''' </summary>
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

End Class
