Partial Public Class Language_en
    Inherits Language_zh

    ''' <summary>
    ''' Each property here overrides the one declared in Language_zh, so code that holds a
    ''' Language_zh reference reads these English members whenever the object is a Language_en.
    ''' Every getter and setter only reads or writes its own underscore-prefixed field. The setter
    ''' keeps the value exactly as given, with no trimming, no format check and no test for Nothing
    ''' or an empty string. Whatever was last assigned is what the getter returns, so a language
    ''' switch at run time only has to assign new text.
    ''' </summary>
    Public Overrides Property 请选择路径 As String
        Get
            Return _请选择路径
        End Get
        Set(value As String)
            _请选择路径 = value
        End Set
    End Property

    ''' <summary>
    ''' Like every member in this class, this has no fallback. If Nothing is assigned, Nothing is
    ''' what callers get back, and any code that concatenates or measures the text must cope with
    ''' that.
    ''' </summary>
    Public Overrides Property 不支持该方法 As String
        Get
            Return _不支持该方法
        End Get
        Set(value As String)
            _不支持该方法 = value
        End Set
    End Property

    Public Overrides Property 请输入名称 As String
        Get
            Return _请输入名称
        End Get
        Set(value As String)
            _请输入名称 = value
        End Set
    End Property

    Public Overrides Property 请先选择工具 As String
        Get
            Return _请先选择工具
        End Get
        Set(value As String)
            _请先选择工具 = value
        End Set
    End Property

    Public Overrides Property 请检查工具路径是否存在 As String
        Get
            Return _请检查工具路径是否存在
        End Get
        Set(value As String)
            _请检查工具路径是否存在 = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns this text unchanged. Any words that complete the message have to be
    ''' joined on by the caller.
    ''' </summary>
    Public Overrides Property 应用对象必须 As String
        Get
            Return _应用对象必须
        End Get
        Set(value As String)
            _应用对象必须 = value
        End Set
    End Property

    Public Overrides Property 请选择类型 As String
        Get
            Return _请选择类型
        End Get
        Set(value As String)
            _请选择类型 = value
        End Set
    End Property

    Public Overrides Property 仅记录不上传 As String
        Get
            Return _仅记录不上传
        End Get
        Set(value As String)
            _仅记录不上传 = value
        End Set
    End Property

    Public Overrides Property 文件已复制到 As String
        Get
            Return _文件已复制到
        End Get
        Set(value As String)
            _文件已复制到 = value
        End Set
    End Property

    Public Overrides Property 可路径批处理的宏命令 As String
        Get
            Return _可路径批处理的宏命令
        End Get
        Set(value As String)
            _可路径批处理的宏命令 = value
        End Set
    End Property

    Public Overrides Property 不可路径批处理的宏 As String
        Get
            Return _不可路径批处理的宏
        End Get
        Set(value As String)
            _不可路径批处理的宏 = value
        End Set
    End Property

    Public Overrides Property 指定宏文件不存在 As String
        Get
            Return _指定宏文件不存在
        End Get
        Set(value As String)
            _指定宏文件不存在 = value
        End Set
    End Property

    ''' <summary>
    ''' The five macro description lines are separate properties. Replacing one leaves the other
    ''' four as they were, so a full language switch must set all five.
    ''' </summary>
    Public Overrides Property 宏运行说明行1 As String
        Get
            Return _宏运行说明行1
        End Get
        Set(value As String)
            _宏运行说明行1 = value
        End Set
    End Property
    Public Overrides Property 宏运行说明行2 As String
        Get
            Return _宏运行说明行2
        End Get
        Set(value As String)
            _宏运行说明行2 = value
        End Set
    End Property
    Public Overrides Property 宏运行说明行3 As String
        Get
            Return _宏运行说明行3
        End Get
        Set(value As String)
            _宏运行说明行3 = value
        End Set
    End Property
    Public Overrides Property 宏运行说明行4 As String
        Get
            Return _宏运行说明行4
        End Get
        Set(value As String)
            _宏运行说明行4 = value
        End Set
    End Property
    Public Overrides Property 宏运行说明行5 As String
        Get
            Return _宏运行说明行5
        End Get
        Set(value As String)
            _宏运行说明行5 = value
        End Set
    End Property


    ''' <summary>
    ''' The getter hands back the same text for this notice and for the warning below it. Pairing
    ''' the notice with a title is left to the caller.
    ''' </summary>
    Public Overrides Property 本程序无反病毒防护功能 As String
        Get
            Return _本程序无反病毒防护功能
        End Get
        Set(value As String)
            _本程序无反病毒防护功能 = value
        End Set
    End Property

    Public Overrides Property 警告 As String
        Get
            Return _警告
        End Get
        Set(value As String)
            _警告 = value
        End Set
    End Property

    Public Overrides Property 请在SW中完成文件部署 As String
        Get
            Return _请在SW中完成文件部署
        End Get
        Set(value As String)
            _请在SW中完成文件部署 = value
        End Set
    End Property

    Public Overrides Property 执行路径不存在 As String
        Get
            Return _执行路径不存在
        End Get
        Set(value As String)
            _执行路径不存在 = value
        End Set
    End Property

    Public Overrides Property 路径批处理完成 As String
        Get
            Return _路径批处理完成
        End Get
        Set(value As String)
            _路径批处理完成 = value
        End Set
    End Property

    ''' <summary>
    ''' These members supply the category names that the interface shows. The getters return display
    ''' text only, so if a caller compares them against stored values, switching languages changes
    ''' what such a comparison matches.
    ''' </summary>
    Public Overrides Property 零件图 As String
        Get
            Return _零件图
        End Get
        Set(value As String)
            _零件图 = value
        End Set
    End Property

    Public Overrides Property 装配图 As String
        Get
            Return _装配图
        End Get
        Set(value As String)
            _装配图 = value
        End Set
    End Property

    Public Overrides Property 工程图 As String
        Get
            Return _工程图
        End Get
        Set(value As String)
            _工程图 = value
        End Set
    End Property

    Public Overrides Property 零件和装配 As String
        Get
            Return _零件和装配
        End Get
        Set(value As String)
            _零件和装配 = value
        End Set
    End Property

    Public Overrides Property 请先输入网址名称 As String
        Get
            Return _请先输入网址名称
        End Get
        Set(value As String)
            _请先输入网址名称 = value
        End Set
    End Property

    Public Overrides Property 请输入网址如 As String
        Get
            Return _请输入网址如
        End Get
        Set(value As String)
            _请输入网址如 = value
        End Set
    End Property

    Public Overrides Property 关键字务必请输入 As String
        Get
            Return _关键字务必请输入
        End Get
        Set(value As String)
            _关键字务必请输入 = value
        End Set
    End Property

    Public Overrides Property 未找到该文件或记录 As String
        Get
            Return _未找到该文件或记录
        End Get
        Set(value As String)
            _未找到该文件或记录 = value
        End Set
    End Property

    ''' <summary>
    ''' Because this member overrides a base member, the property name keeps its mixed Latin and
    ''' Chinese spelling. Renaming it here alone would break the override.
    ''' </summary>
    Public Overrides Property Prod系统的文件导出工具要求文件夹提示 As String
        Get
            Return _Prod系统的文件导出工具要求文件夹提示
        End Get
        Set(value As String)
            _Prod系统的文件导出工具要求文件夹提示 = value
        End Set
    End Property

    Public Overrides Property 请选择孔面 As String
        Get
            Return _请选择孔面
        End Get
        Set(value As String)
            _请选择孔面 = value
        End Set
    End Property

    Public Overrides Property 请先启动SW As String
        Get
            Return _请先启动SW
        End Get
        Set(value As String)
            _请先启动SW = value
        End Set
    End Property

    Public Overrides Property 请先启动SW并打开零件或装配 As String
        Get
            Return _请先启动SW并打开零件或装配
        End Get
        Set(value As String)
            _请先启动SW并打开零件或装配 = value
        End Set
    End Property

    Public Overrides Property SW仅支持装配另存装配 As String
        Get
            Return _SW仅支持装配另存装配
        End Get
        Set(value As String)
            _SW仅支持装配另存装配 = value
        End Set
    End Property

    Public Overrides Property 本命令仅支持零件或装配另存 As String
        Get
            Return _本命令仅支持零件或装配另存
        End Get
        Set(value As String)
            _本命令仅支持零件或装配另存 = value
        End Set
    End Property

    ''' <summary>
    ''' This setter stores the new text at once. Nothing in this class ties it to the two related
    ''' version-upgrade messages that follow.
    ''' </summary>
    Public Overrides Property 升版仅添加版本属性其他属性将保持原值 As String
        Get
            Return _升版仅添加版本属性其他属性将保持原值
        End Get
        Set(value As String)
            _升版仅添加版本属性其他属性将保持原值 = value
        End Set
    End Property

    Public Overrides Property 仅标准格式文件支持升版更名 As String
        Get
            Return _仅标准格式文件支持升版更名
        End Get
        Set(value As String)
            _仅标准格式文件支持升版更名 = value
        End Set
    End Property

    Public Overrides Property 升级版本文件名将不被修改应知悉 As String
        Get
            Return _升级版本文件名将不被修改应知悉
        End Get
        Set(value As String)
            _升级版本文件名将不被修改应知悉 = value
        End Set
    End Property

    Public Overrides Property 请输入文件名 As String
        Get
            Return _请输入文件名
        End Get
        Set(value As String)
            _请输入文件名 = value
        End Set
    End Property

    Public Overrides Property 仅支持单选 As String
        Get
            Return _仅支持单选
        End Get
        Set(value As String)
            _仅支持单选 = value
        End Set
    End Property

    Public Overrides Property 是要对当前装配运行吗 As String
        Get
            Return _是要对当前装配运行吗
        End Get
        Set(value As String)
            _是要对当前装配运行吗 = value
        End Set
    End Property

    Public Overrides Property 文件区分的输入要求 As String
        Get
            Return _文件区分的输入要求
        End Get
        Set(value As String)
            _文件区分的输入要求 = value
        End Set
    End Property

    ''' <summary>
    ''' This run of category names repeats the rule above: each setter swaps one label only, and the
    ''' getters never translate or look anything up.
    ''' </summary>
    Public Overrides Property 成品 As String
        Get
            Return _成品
        End Get
        Set(value As String)
            _成品 = value
        End Set
    End Property

    Public Overrides Property 组件 As String
        Get
            Return _组件
        End Get
        Set(value As String)
            _组件 = value
        End Set
    End Property

    Public Overrides Property 采购 As String
        Get
            Return _采购
        End Get
        Set(value As String)
            _采购 = value
        End Set
    End Property

    Public Overrides Property 钣金 As String
        Get
            Return _钣金
        End Get
        Set(value As String)
            _钣金 = value
        End Set
    End Property

    Public Overrides Property 加工 As String
        Get
            Return _加工
        End Get
        Set(value As String)
            _加工 = value
        End Set
    End Property

    Public Overrides Property 焊接 As String
        Get
            Return _焊接
        End Get
        Set(value As String)
            _焊接 = value
        End Set
    End Property

    Public Overrides Property 注塑 As String
        Get
            Return _注塑
        End Get
        Set(value As String)
            _注塑 = value
        End Set
    End Property

    Public Overrides Property 压铸 As String
        Get
            Return _压铸
        End Get
        Set(value As String)
            _压铸 = value
        End Set
    End Property

    Public Overrides Property 打印 As String
        Get
            Return _打印
        End Get
        Set(value As String)
            _打印 = value
        End Set
    End Property

    Public Overrides Property 示意 As String
        Get
            Return _示意
        End Get
        Set(value As String)
            _示意 = value
        End Set
    End Property

    Public Overrides Property 通用 As String
        Get
            Return _通用
        End Get
        Set(value As String)
            _通用 = value
        End Set
    End Property

    Public Overrides Property 电气 As String
        Get
            Return _电气
        End Get
        Set(value As String)
            _电气 = value
        End Set
    End Property

    Public Overrides Property 气路 As String
        Get
            Return _气路
        End Get
        Set(value As String)
            _气路 = value
        End Set
    End Property

    Public Overrides Property 共享 As String
        Get
            Return _共享
        End Get
        Set(value As String)
            _共享 = value
        End Set
    End Property

    Public Overrides Property 仿真 As String
        Get
            Return _仿真
        End Get
        Set(value As String)
            _仿真 = value
        End Set
    End Property

    ''' <summary>
    ''' Like its neighbours, this property only returns its stored text. It performs no check of its
    ''' own, whatever its name implies.
    ''' </summary>
    Public Overrides Property 必须包括部件序号 As String
        Get
            Return _必须包括部件序号
        End Get
        Set(value As String)
            _必须包括部件序号 = value
        End Set
    End Property

    Public Overrides Property 紧固件 As String
        Get
            Return _紧固件
        End Get
        Set(value As String)
            _紧固件 = value
        End Set
    End Property

    ''' <summary>
    ''' The two result labels are independent fields. Setting one never changes the other, so a
    ''' caller that shows both must set both.
    ''' </summary>
    Public Overrides Property 通过 As String
        Get
            Return _通过
        End Get
        Set(value As String)
            _通过 = value
        End Set
    End Property

    Public Overrides Property 不过 As String
        Get
            Return _不过
        End Get
        Set(value As String)
            _不过 = value
        End Set
    End Property

    Public Overrides Property 获取尺寸参数失败 As String
        Get
            Return _获取尺寸参数失败
        End Get
        Set(value As String)
            _获取尺寸参数失败 = value
        End Set
    End Property

    Public Overrides Property 件部件选中失败 As String
        Get
            Return _件部件选中失败
        End Get
        Set(value As String)
            _件部件选中失败 = value
        End Set
    End Property

    Public Overrides Property 重复添加的部件被跳过 As String
        Get
            Return _重复添加的部件被跳过
        End Get
        Set(value As String)
            _重复添加的部件被跳过 = value
        End Set
    End Property

    Public Overrides Property 请录入完整主参 As String
        Get
            Return _请录入完整主参
        End Get
        Set(value As String)
            _请录入完整主参 = value
        End Set
    End Property

    ''' <summary>
    ''' The name contains Latin letters and must match the base declaration exactly for Overrides to
    ''' compile.
    ''' </summary>
    Public Overrides Property 网络账户权限与当前TDO软件版本不匹配 As String
        Get
            Return _网络账户权限与当前TDO软件版本不匹配
        End Get
        Set(value As String)
            _网络账户权限与当前TDO软件版本不匹配 = value
        End Set
    End Property

    Public Overrides Property 还未配置网络请完成数据库网络后再次尝试 As String
        Get
            Return _还未配置网络请完成数据库网络后再次尝试
        End Get
        Set(value As String)
            _还未配置网络请完成数据库网络后再次尝试 = value
        End Set
    End Property

    Public Overrides Property 未选中单元格 As String
        Get
            Return _未选中单元格
        End Get
        Set(value As String)
            _未选中单元格 = value
        End Set
    End Property

    Public Overrides Property 存在重复的 As String
        Get
            Return _存在重复的
        End Get
        Set(value As String)
            _存在重复的 = value
        End Set
    End Property

    Public Overrides Property 应先执行前一步校验 As String
        Get
            Return _应先执行前一步校验
        End Get
        Set(value As String)
            _应先执行前一步校验 = value
        End Set
    End Property

    Public Overrides Property 禁止修改SW系统专属名词 As String
        Get
            Return _禁止修改SW系统专属名词
        End Get
        Set(value As String)
            _禁止修改SW系统专属名词 = value
        End Set
    End Property

    Public Overrides Property 请先配置网络 As String
        Get
            Return _请先配置网络
        End Get
        Set(value As String)
            _请先配置网络 = value
        End Set
    End Property

    Public Overrides Property 方程尺寸所在部件不存在或被压缩无法校验 As String
        Get
            Return _方程尺寸所在部件不存在或被压缩无法校验
        End Get
        Set(value As String)
            _方程尺寸所在部件不存在或被压缩无法校验 = value
        End Set
    End Property

    Public Overrides Property 不存在该部件 As String
        Get
            Return _不存在该部件
        End Get
        Set(value As String)
            _不存在该部件 = value
        End Set
    End Property

    Public Overrides Property 压缩实例中被警告部件已存在于参数部件表必须移除 As String
        Get
            Return _压缩实例中被警告部件已存在于参数部件表必须移除
        End Get
        Set(value As String)
            _压缩实例中被警告部件已存在于参数部件表必须移除 = value
        End Set
    End Property

    Public Overrides Property 运算完成 As String
        Get
            Return _运算完成
        End Get
        Set(value As String)
            _运算完成 = value
        End Set
    End Property

    Public Overrides Property 未经运算 As String
        Get
            Return _未经运算
        End Get
        Set(value As String)
            _未经运算 = value
        End Set
    End Property

    Public Overrides Property 应用 As String
        Get
            Return _应用
        End Get
        Set(value As String)
            _应用 = value
        End Set
    End Property

    Public Overrides Property 运算 As String
        Get
            Return _运算
        End Get
        Set(value As String)
            _运算 = value
        End Set
    End Property

    ''' <summary>
    ''' Only prompt text is stored here. The setter and getter never touch any password value.
    ''' </summary>
    Public Overrides Property 请输入管理密码 As String
        Get
            Return _请输入管理密码
        End Get
        Set(value As String)
            _请输入管理密码 = value
        End Set
    End Property

    Public Overrides Property 密码 As String
        Get
            Return _密码
        End Get
        Set(value As String)
            _密码 = value
        End Set
    End Property

    Public Overrides Property 请再次输入密码 As String
        Get
            Return _请再次输入密码
        End Get
        Set(value As String)
            _请再次输入密码 = value
        End Set
    End Property

    Public Overrides Property Excel中无内容或与本装配并不配对 As String
        Get
            Return _Excel中无内容或与本装配并不配对
        End Get
        Set(value As String)
            _Excel中无内容或与本装配并不配对 = value
        End Set
    End Property

    Public Overrides Property 没有已参数化部件 As String
        Get
            Return _没有已参数化部件
        End Get
        Set(value As String)
            _没有已参数化部件 = value
        End Set
    End Property

    ''' <summary>
    ''' Each header has its own field, so the three column captions can be changed one at a time. A
    ''' grid already on screen keeps its old caption until its own header text is assigned again.
    ''' </summary>
    Public Overrides Property 参数化系统Dgv列头_配置 As String
        Get
            Return _参数化系统Dgv列头_配置
        End Get
        Set(value As String)
            _参数化系统Dgv列头_配置 = value
        End Set
    End Property

    Public Overrides Property 参数化系统Dgv列头_多配置实例 As String
        Get
            Return _参数化系统Dgv列头_多配置实例
        End Get
        Set(value As String)
            _参数化系统Dgv列头_多配置实例 = value
        End Set
    End Property

    Public Overrides Property 参数化系统Dgv列头_顶级路径 As String
        Get
            Return _参数化系统Dgv列头_顶级路径
        End Get
        Set(value As String)
            _参数化系统Dgv列头_顶级路径 = value
        End Set
    End Property

    ''' <summary>
    ''' This member only holds the prompt. The getter does not read or enforce the values that the
    ''' prompt asks for.
    ''' </summary>
    Public Overrides Property 输入1为压缩输入0为解压 As String
        Get
            Return _输入1为压缩输入0为解压
        End Get
        Set(value As String)
            _输入1为压缩输入0为解压 = value
        End Set
    End Property

    Public Overrides Property 输入不一致请重新输入 As String
        Get
            Return _输入不一致请重新输入
        End Get
        Set(value As String)
            _输入不一致请重新输入 = value
        End Set
    End Property

    Public Overrides Property 根类目文件夹名 As String
        Get
            Return _根类目文件夹名
        End Get
        Set(value As String)
            _根类目文件夹名 = value
        End Set
    End Property

    ''' <summary>
    ''' From here on, the members ending in URL hold address text. The setter accepts any string,
    ''' including one that is not a well-formed address, and never checks that it can be reached.
    ''' Any parsing or opening happens wherever the value is used.
    ''' </summary>
    Public Overrides Property 数学表达式URL As String
        Get
            Return _数学表达式URL
        End Get
        Set(value As String)
            _数学表达式URL = value
        End Set
    End Property

    Public Overrides Property 在线视频URL As String
        Get
            Return _在线视频URL
        End Get
        Set(value As String)
            _在线视频URL = value
        End Set
    End Property

    Public Overrides Property 在线文档URL As String
        Get
            Return _在线文档URL
        End Get
        Set(value As String)
            _在线文档URL = value
        End Set
    End Property

    Public Overrides Property 更新说明URL As String
        Get
            Return _更新说明URL
        End Get
        Set(value As String)
            _更新说明URL = value
        End Set
    End Property

    Public Overrides Property 数模商城URL As String
        Get
            Return _数模商城URL
        End Get
        Set(value As String)
            _数模商城URL = value
        End Set
    End Property

    Public Overrides Property 外挂市场URL As String
        Get
            Return _外挂市场URL
        End Get
        Set(value As String)
            _外挂市场URL = value
        End Set
    End Property

    Public Overrides Property 外挂系统在线文档URL As String
        Get
            Return _外挂系统在线文档URL
        End Get
        Set(value As String)
            _外挂系统在线文档URL = value
        End Set
    End Property

    Public Overrides Property 版本对比URL As String
        Get
            Return _版本对比URL
        End Get
        Set(value As String)
            _版本对比URL = value
        End Set
    End Property

    Public Overrides Property 组队取号URL As String
        Get
            Return _组队取号URL
        End Get
        Set(value As String)
            _组队取号URL = value
        End Set
    End Property

    Public Overrides Property 取号在线文档URL As String
        Get
            Return _取号在线文档URL
        End Get
        Set(value As String)
            _取号在线文档URL = value
        End Set
    End Property

    Public Overrides Property 安装升级注意事项在线文档URL As String
        Get
            Return _安装升级注意事项在线文档URL
        End Get
        Set(value As String)
            _安装升级注意事项在线文档URL = value
        End Set
    End Property

    Public Overrides Property 数据后台在线文档URL As String
        Get
            Return _数据后台在线文档URL
        End Get
        Set(value As String)
            _数据后台在线文档URL = value
        End Set
    End Property

    Public Overrides Property 初始化操作在线文档URL As String
        Get
            Return _初始化操作在线文档URL
        End Get
        Set(value As String)
            _初始化操作在线文档URL = value
        End Set
    End Property

    Public Overrides Property 机械锁不可修改在线文档URL As String
        Get
            Return _机械锁不可修改在线文档URL
        End Get
        Set(value As String)
            _机械锁不可修改在线文档URL = value
        End Set
    End Property

    Public Overrides Property 属性管理器在线文档URL As String
        Get
            Return _属性管理器在线文档URL
        End Get
        Set(value As String)
            _属性管理器在线文档URL = value
        End Set
    End Property

    Public Overrides Property 环境自检在线文档URL As String
        Get
            Return _环境自检在线文档URL
        End Get
        Set(value As String)
            _环境自检在线文档URL = value
        End Set
    End Property

    Public Overrides Property 其他在线文档URL As String
        Get
            Return _其他在线文档URL
        End Get
        Set(value As String)
            _其他在线文档URL = value
        End Set
    End Property

    Public Overrides Property 备份系统在线文档URL As String
        Get
            Return _备份系统在线文档URL
        End Get
        Set(value As String)
            _备份系统在线文档URL = value
        End Set
    End Property

    Public Overrides Property 部件系统在线文档URL As String
        Get
            Return _部件系统在线文档URL
        End Get
        Set(value As String)
            _部件系统在线文档URL = value
        End Set
    End Property

    Public Overrides Property Prod在线文档URL As String
        Get
            Return _Prod在线文档URL
        End Get
        Set(value As String)
            _Prod在线文档URL = value
        End Set
    End Property

    Public Overrides Property 路径批处理在线文档URL As String
        Get
            Return _路径批处理在线文档URL
        End Get
        Set(value As String)
            _路径批处理在线文档URL = value
        End Set
    End Property


    ''' <summary>
    ''' A blank or Nothing assignment is stored as is, the same as for the other address members. A
    ''' caller that opens the address directly gets whatever was assigned.
    ''' </summary>
    Public Overrides Property 购买URL As String
        Get
            Return _购买URL
        End Get
        Set(value As String)
            _购买URL = value
        End Set
    End Property

    ''' <summary>
    ''' The three download addresses are separate fields. Replacing one does not update the others.
    ''' </summary>
    Public Overrides Property 升级下载TDO1URL As String
        Get
            Return _升级下载TDO1URL
        End Get
        Set(value As String)
            _升级下载TDO1URL = value
        End Set
    End Property

    Public Overrides Property 升级下载TDO2URL As String
        Get
            Return _升级下载TDO2URL
        End Get
        Set(value As String)
            _升级下载TDO2URL = value
        End Set
    End Property

    Public Overrides Property 升级下载TDO3URL As String
        Get
            Return _升级下载TDO3URL
        End Get
        Set(value As String)
            _升级下载TDO3URL = value
        End Set
    End Property

    Public Overrides Property 建议URL As String
        Get
            Return _建议URL
        End Get
        Set(value As String)
            _建议URL = value
        End Set
    End Property

    Public Overrides Property 拓展包URL As String
        Get
            Return _拓展包URL
        End Get
        Set(value As String)
            _拓展包URL = value
        End Set
    End Property

    Public Overrides Property 什么叫单机激活URL As String
        Get
            Return _什么叫单机激活URL
        End Get
        Set(value As String)
            _什么叫单机激活URL = value
        End Set
    End Property

    Public Overrides Property 公告URL As String
        Get
            Return _公告URL
        End Get
        Set(value As String)
            _公告URL = value
        End Set
    End Property

    ''' <summary>
    ''' The name uses underscores and Latin letters. It must still match the base member exactly for
    ''' the override to hold.
    ''' </summary>
    Public Overrides Property AI_kimi_URL As String
        Get
            Return _AI_kimi_URL
        End Get
        Set(value As String)
            _AI_kimi_URL = value
        End Set
    End Property

    Public Overrides Property 智能更名输出结果URL As String
        Get
            Return _智能更名输出结果URL
        End Get
        Set(value As String)
            _智能更名输出结果URL = value
        End Set
    End Property

    Public Overrides Property 创建三视图在线文档URL As String
        Get
            Return _创建三视图在线文档URL
        End Get
        Set(value As String)
            _创建三视图在线文档URL = value
        End Set
    End Property

    Public Overrides Property 集成式与接口式的区别URL As String
        Get
            Return _集成式与接口式的区别URL
        End Get
        Set(value As String)
            _集成式与接口式的区别URL = value
        End Set
    End Property

    Public Overrides Property TDO辞典URL As String
        Get
            Return _TDO辞典URL
        End Get
        Set(value As String)
            _TDO辞典URL = value
        End Set
    End Property

    Public Overrides Property 实体清单在线文档URL As String
        Get
            Return _实体清单在线文档URL
        End Get
        Set(value As String)
            _实体清单在线文档URL = value
        End Set
    End Property

    ''' <summary>
    ''' This address has the same rules as the other URL members: its setter performs no validation,
    ''' and the getter returns the last value assigned.
    ''' </summary>
    Public Overrides Property 安装包URL As String
        Get
            Return _安装包URL
        End Get
        Set(value As String)
            _安装包URL = value
        End Set
    End Property

    Public Overrides Property 服务器列表URL As String
        Get
            Return _服务器列表URL
        End Get
        Set(value As String)
            _服务器列表URL = value
        End Set
    End Property

    Public Overrides Property 共享类库在线文档URL As String
        Get
            Return _共享类库在线文档URL
        End Get
        Set(value As String)
            _共享类库在线文档URL = value
        End Set
    End Property

    Public Overrides Property 圆孔统计在线文档URL As String
        Get
            Return _圆孔统计在线文档URL
        End Get
        Set(value As String)
            _圆孔统计在线文档URL = value
        End Set
    End Property

End Class
