Partial Public Class Language_en
    Inherits Language_zh
    ''' <summary>
    ''' An auto-implemented override gets its own backing field. Reads and writes through any
    ''' reference to this object, including one typed as Language_zh, reach this field and not any
    ''' storage the base class keeps for the same name.
    ''' </summary>
    Public Overrides Property 文件区分 As String
    ''' <summary>
    ''' None of these properties has an initializer. One that is never assigned returns Nothing, so
    ''' a caller that joins or formats the text should be ready for that.
    ''' </summary>
    Public Overrides Property 版本 As String
    ''' <summary>
    ''' Each name must match its Language_zh member exactly, and that member must be declared
    ''' Overridable. Renaming, removing or retyping one side alone stops the build.
    ''' </summary>
    Public Overrides Property 配置 As String
    Public Overrides Property 表面积 As String
    Public Overrides Property 创建时间 As String
    Public Overrides Property 最终保存 As String
    Public Overrides Property 设计者 As String
    Public Overrides Property 制图者 As String
    Public Overrides Property 公司 As String
    Public Overrides Property 网站 As String
    Public Overrides Property 素材 As String
    Public Overrides Property 工艺 As String
    Public Overrides Property 喷涂 As String
    Public Overrides Property 设变幅度 As String
    Public Overrides Property 项目名 As String
    Public Overrides Property 物料号 As String
    Public Overrides Property 外购 As String
    Public Overrides Property 来源 As String
    Public Overrides Property 购入价 As String
    Public Overrides Property 型号 As String
    Public Overrides Property 包装 As String
    Public Overrides Property 部件分类 As String
    Public Overrides Property 代号 As String
    Public Overrides Property 名称 As String
    Public Overrides Property 绘图日期 As String
    Public Overrides Property 制式 As String
    Public Overrides Property 修订 As String
    Public Overrides Property 公制 As String
    Public Overrides Property 密度 As String
    Public Overrides Property 体积 As String
    Public Overrides Property 文件名 As String
    Public Overrides Property 文件夹名 As String
    Public Overrides Property 数量 As String
    ''' <summary>
    ''' Names that mix in underscores or Latin letters, such as this one and Cost总成本, are
    ''' identifiers as they stand. They must keep that exact spelling to stay overrides.
    ''' </summary>
    Public Overrides Property 评估值_更名用 As String
    Public Overrides Property 文件名的中文字符_添加用 As String
    Public Overrides Property 切割清单项目名 As String
    Public Overrides Property 请选择有效行后重新执行 As String
    Public Overrides Property 系统属性不可删除 As String
    Public Overrides Property 边界框长度 As String
    Public Overrides Property 边界框宽度 As String
    Public Overrides Property 钣金厚度 As String
    Public Overrides Property 边界框区域 As String
    Public Overrides Property 边界框区域空白 As String
    Public Overrides Property 切割长度外部 As String
    Public Overrides Property 切割长度内部 As String
    Public Overrides Property 切除 As String
    Public Overrides Property 折弯 As String
    Public Overrides Property 折弯系数 As String
    Public Overrides Property 材料 As String
    Public Overrides Property 质量 As String
    Public Overrides Property 长度 As String
    Public Overrides Property 总质量 As String
    Public Overrides Property 小计质量 As String
    Public Overrides Property 小计长度 As String
    Public Overrides Property 总长 As String
    Public Overrides Property 同项目名 As String
    Public Overrides Property 切割清单项目对应文件名 As String
    Public Overrides Property 零件数量 As String
    Public Overrides Property 同名切割清单项目总数 As String
    Public Overrides Property 说明 As String
    Public Overrides Property 折弯半径 As String
    Public Overrides Property 表面处理 As String
    ''' <summary>
    ''' Although the name begins with Latin letters, this is still an override of the base member of
    ''' the same spelling and follows the same rules as the rest.
    ''' </summary>
    Public Overrides Property Cost总成本 As String
    Public Overrides Property 切割清单注解 As String
    Public Overrides Property 材质未指定 As String
    Public Overrides Property 按加工 As String
    Public Overrides Property 按焊接 As String
    Public Overrides Property 成本 As String
    Public Overrides Property 焊件数量 As String
    Public Overrides Property 下料长 As String
    Public Overrides Property 下料宽 As String
    Public Overrides Property 钣金厚 As String
    Public Overrides Property 下料面积 As String
    Public Overrides Property 实面积 As String
    Public Overrides Property 外切长 As String
    Public Overrides Property 内切长 As String
    Public Overrides Property 内切数 As String
    Public Overrides Property 折弯数 As String
    Public Overrides Property 当前文件为装配类型提示 As String
    Public Overrides Property 当前文件为零件类型提示 As String
    Public Overrides Property 仅支持装配与零件 As String
    Public Overrides Property 仅支持零件与工程图 As String
    Public Overrides Property 仅支持装配与工程图 As String
    Public Overrides Property 仅支持装配 As String
    Public Overrides Property 仅支持工程图 As String
    Public Overrides Property 仅支持TDO创建三视图多实体输出的工程图中的实体图纸 As String
    Public Overrides Property 仅支持零件 As String
    Public Overrides Property 该路径不存在 As String
    Public Overrides Property 属性名 As String
    Public Overrides Property 新名称 As String
    Public Overrides Property 属性值 As String
    Public Overrides Property 请输入属性名 As String
    Public Overrides Property 属性名与新名均须输入 As String
    Public Overrides Property SW2015及以后版本才有Treehouse As String
    Public Overrides Property SWTDO不支持SW2016以下版本 As String
    Public Overrides Property 路径必选 As String
    Public Overrides Property 是否包含下级路径为必选 As String
    Public Overrides Property 请选择导出类型 As String
    Public Overrides Property 工作区部件序号项目序号已锁定 As String
    Public Overrides Property 未锁定请使用系统初始化 As String
    Public Overrides Property 请使用智能更名或取号系统更名 As String
    Public Overrides Property 格式合法 As String
    Public Overrides Property 请选择待编辑的项目打包或另存 As String
    Public Overrides Property 当前项目路径是 As String
    Public Overrides Property 点此可将部件打包至 As String
    ''' <summary>
    ''' Several of these names begin with digits or Latin letters followed by Chinese. That is legal
    ''' in a Visual Basic identifier, as long as the first character is not a digit.
    ''' </summary>
    Public Overrides Property SWTDO As String
    Public Overrides Property 初始化步骤 As String
    Public Overrides Property 模板文件有缺失 As String
    Public Overrides Property 请检查以下文件是否丢失 As String
    Public Overrides Property 模板文件完整 As String
    Public Overrides Property 检测数据库 As String
    Public Overrides Property 修复完成 As String
    Public Overrides Property 提示已处于工作区 As String
    Public Overrides Property 检测数据库提示 As String
    Public Overrides Property 件虚拟部件不受支持 As String
    Public Overrides Property 件压缩或轻量化部件不受支持 As String
    Public Overrides Property 件Toolbox不受支持 As String
    Public Overrides Property 件非sw文件不受支持 As String
    Public Overrides Property 星等轴测 As String
    Public Overrides Property 星前视 As String
    Public Overrides Property 清单关键字务必请添加 As String
    Public Overrides Property 要求代号属性唯一 As String
    Public Overrides Property 要求文件名具有代号 As String
    Public Overrides Property 要求部件要在工作区 As String
    Public Overrides Property 更新了 As String
    Public Overrides Property 条Prod生产清单数据 As String
    Public Overrides Property 条Part部件数据 As String
    Public Overrides Property 提示没有项目目录没有Prod As String
    Public Overrides Property SW类型文件不可添加 As String
    Public Overrides Property 代号不可为空 As String
    Public Overrides Property 部件标签 As String
    Public Overrides Property 请输入标签名称 As String
    Public Overrides Property 标签已存在 As String
    Public Overrides Property 标签未输入或不存在 As String
    Public Overrides Property 请输入变更说明 As String
    Public Overrides Property 不可使用以下符号 As String
    Public Overrides Property 请添加文件再执行 As String
    Public Overrides Property 请选择执行命令 As String
End Class
