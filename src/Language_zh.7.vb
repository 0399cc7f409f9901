Partial Public Class Language_zh
    ''' <summary>
    ''' Every text here is an auto-implemented String with no initializer, so it holds Nothing until
    ''' something assigns it. A caller that reads a text before that gets Nothing, not an empty
    ''' string. The property identifier is the only handle on each text, so renaming one breaks
    ''' every caller that refers to it by that name.
    ''' </summary>
    Public Overridable Property 没有待修复黄色标记部件 As String
    ''' <summary>
    ''' Being Overridable, any single text can have its getter or setter replaced in a derived class
    ''' while all the others keep the plain stored value.
    ''' </summary>
    Public Overridable Property 备份部件将全部设置为只读知悉 As String
    Public Overridable Property 应知悉当前设定为组队模式 As String
    Public Overridable Property 发现Prod中存在上述旧版文件是否覆盖 As String
    Public Overridable Property 是否删除根目录输出文件 As String
    Public Overridable Property 请仅使用本命令导出模板 As String
    Public Overridable Property 选型加速Excel模板 As String
    Public Overridable Property 紧固件Excel模板 As String
    Public Overridable Property 输入有误请重新输入 As String
    Public Overridable Property 请输入下单邮件地址 As String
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
    Public Overridable Property Cost总成本 As String
    Public Overridable Property 切割清单注解 As String


    Public Overridable Property 材质未指定 As String


    Public Overridable Property 按加工 As String
    Public Overridable Property 按焊接 As String
    Public Overridable Property 成本 As String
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


    Public Overridable Property 当前文件为装配类型提示 As String
    Public Overridable Property 当前文件为零件类型提示 As String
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
    Public Overridable Property 请输入属性名 As String
    Public Overridable Property 属性名与新名均须输入 As String

    ''' <summary>
    ''' These two only hold the message wording. No version is compared anywhere in this class, so
    ''' changing the text leaves the checks that show it untouched.
    ''' </summary>
    Public Overridable Property SW2015及以后版本才有Treehouse As String
    Public Overridable Property SWTDO不支持SW2016以下版本 As String
    Public Overridable Property 路径必选 As String

    Public Overridable Property 是否包含下级路径为必选 As String
    Public Overridable Property 请选择导出类型 As String
    Public Overridable Property 工作区部件序号项目序号已锁定 As String
    Public Overridable Property 未锁定请使用系统初始化 As String
    Public Overridable Property 请使用智能更名或取号系统更名 As String

    Public Overridable Property 格式合法 As String
    Public Overridable Property 请选择待编辑的项目打包或另存 As String
    Public Overridable Property 当前项目路径是 As String
    Public Overridable Property 点此可将部件打包至 As String

    Public Overridable Property SWTDO As String
    Public Overridable Property 初始化步骤 As String
    Public Overridable Property 模板文件有缺失 As String
    Public Overridable Property 请检查以下文件是否丢失 As String
    Public Overridable Property 模板文件完整 As String

    Public Overridable Property 检测数据库 As String

    Public Overridable Property 修复完成 As String
    Public Overridable Property 提示已处于工作区 As String
    Public Overridable Property 检测数据库提示 As String

    Public Overridable Property 件虚拟部件不受支持 As String
    Public Overridable Property 件压缩或轻量化部件不受支持 As String
    Public Overridable Property 件Toolbox不受支持 As String
    Public Overridable Property 件非sw文件不受支持 As String


    Public Overridable Property 星等轴测 As String
    Public Overridable Property 星前视 As String

    ''' <summary>
    ''' Setting a text here only changes what is displayed. Neither this property nor the two after
    ''' it enforces the uniqueness or naming rule its name describes.
    ''' </summary>
    Public Overridable Property 清单关键字务必请添加 As String
    Public Overridable Property 要求代号属性唯一 As String
    Public Overridable Property 要求文件名具有代号 As String

End Class
