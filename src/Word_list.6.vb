Partial Public Class Word_list

    ''' <summary>
    ''' Every property in this class is a plain Shared Get/Set pair over a backing field with the
    ''' same name and a leading underscore. A Shared property can only reach Shared members, so that
    ''' field is Shared too. There is one value per process, and a change made through any setter is
    ''' seen by every later read from any form or command.
    ''' </summary>
    Public Shared Property 缩略图并未删除() As String
        Get
            Return _缩略图并未删除
        End Get
        Set(ByVal value As String)
            _缩略图并未删除 = value
        End Set
    End Property

    Public Shared Property 备份文件并未删除() As String
        Get
            Return _备份文件并未删除
        End Get
        Set(ByVal value As String)
            _备份文件并未删除 = value
        End Set
    End Property

    Public Shared Property 数量大于1的部件不可刷新() As String
        Get
            Return _数量大于1的部件不可刷新
        End Get
        Set(ByVal value As String)
            _数量大于1的部件不可刷新 = value
        End Set
    End Property

    ''' <summary>
    ''' Callers reach each text by its property name, so renaming a property, including one that
    ''' mixes scripts like this, means changing every use of it. The text value can change freely
    ''' without touching any caller.
    ''' </summary>
    Public Shared Property 移动到Prod() As String
        Get
            Return _移动到Prod
        End Get
        Set(ByVal value As String)
            _移动到Prod = value
        End Set
    End Property

    Public Shared Property 件生产文件未经替换() As String
        Get
            Return _件生产文件未经替换
        End Get
        Set(ByVal value As String)
            _件生产文件未经替换 = value
        End Set
    End Property

    Public Shared Property 是否清除Prod存储库外原文件() As String
        Get
            Return _是否清除Prod存储库外原文件
        End Get
        Set(ByVal value As String)
            _是否清除Prod存储库外原文件 = value
        End Set
    End Property

    Public Shared Property 移动了() As String
        Get
            Return _移动了
        End Get
        Set(ByVal value As String)
            _移动了 = value
        End Set
    End Property

    Public Shared Property 替换了() As String
        Get
            Return _替换了
        End Get
        Set(ByVal value As String)
            _替换了 = value
        End Set
    End Property

    Public Shared Property 在SW文件同级目录发现生产文件() As String
        Get
            Return _在SW文件同级目录发现生产文件
        End Get
        Set(ByVal value As String)
            _在SW文件同级目录发现生产文件 = value
        End Set
    End Property

    Public Shared Property 如果Prod存储库中已存在相同文件() As String
        Get
            Return _如果Prod存储库中已存在相同文件
        End Get
        Set(ByVal value As String)
            _如果Prod存储库中已存在相同文件 = value
        End Set
    End Property

    Public Shared Property 仅装配下可添加数量属性() As String
        Get
            Return _仅装配下可添加数量属性
        End Get
        Set(ByVal value As String)
            _仅装配下可添加数量属性 = value
        End Set
    End Property

    Public Shared Property 属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉() As String
        Get
            Return _属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉
        End Get
        Set(ByVal value As String)
            _属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 = value
        End Set
    End Property

    Public Shared Property Prodtools不建议添加属性数量() As String
        Get
            Return _Prodtools不建议添加属性数量
        End Get
        Set(ByVal value As String)
            _Prodtools不建议添加属性数量 = value
        End Set
    End Property

    Public Shared Property 请输入占位位数() As String
        Get
            Return _请输入占位位数
        End Get
        Set(ByVal value As String)
            _请输入占位位数 = value
        End Set
    End Property

    ''' <summary>
    ''' The ProdTool_ properties are independent values, and setting one leaves the others as they
    ''' were. A language switch has to assign each of them, or the labels it skips keep their
    ''' previous language.
    ''' </summary>
    Public Shared Property ProdTool_装配名() As String
        Get
            Return _ProdTool_装配名
        End Get
        Set(ByVal value As String)
            _ProdTool_装配名 = value
        End Set
    End Property

    Public Shared Property ProdTool_短日期() As String
        Get
            Return _ProdTool_短日期
        End Get
        Set(ByVal value As String)
            _ProdTool_短日期 = value
        End Set
    End Property

    Public Shared Property ProdTool_版本自定义() As String
        Get
            Return _ProdTool_版本自定义
        End Get
        Set(ByVal value As String)
            _ProdTool_版本自定义 = value
        End Set
    End Property

    Public Shared Property ProdTool_TDO项目名有扩展() As String
        Get
            Return _ProdTool_TDO项目名有扩展
        End Get
        Set(ByVal value As String)
            _ProdTool_TDO项目名有扩展 = value
        End Set
    End Property

    Public Shared Property ProdTool_TDO项目名() As String
        Get
            Return _ProdTool_TDO项目名
        End Get
        Set(ByVal value As String)
            _ProdTool_TDO项目名 = value
        End Set
    End Property

    Public Shared Property ProdTool_文件名() As String
        Get
            Return _ProdTool_文件名
        End Get
        Set(ByVal value As String)
            _ProdTool_文件名 = value
        End Set
    End Property

    Public Shared Property ProdTool_位限数() As String
        Get
            Return _ProdTool_位限数
        End Get
        Set(ByVal value As String)
            _ProdTool_位限数 = value
        End Set
    End Property

    Public Shared Property ProdTool_TDO代号() As String
        Get
            Return _ProdTool_TDO代号
        End Get
        Set(ByVal value As String)
            _ProdTool_TDO代号 = value
        End Set
    End Property

    Public Shared Property ProdTool_属性() As String
        Get
            Return _ProdTool_属性
        End Get
        Set(ByVal value As String)
            _ProdTool_属性 = value
        End Set
    End Property

    Public Shared Property ProdTool_自定义() As String
        Get
            Return _ProdTool_自定义
        End Get
        Set(ByVal value As String)
            _ProdTool_自定义 = value
        End Set
    End Property

    Public Shared Property ProdTool_自然数() As String
        Get
            Return _ProdTool_自然数
        End Get
        Set(ByVal value As String)
            _ProdTool_自然数 = value
        End Set
    End Property

    Public Shared Property ProdTool_层级() As String
        Get
            Return _ProdTool_层级
        End Get
        Set(ByVal value As String)
            _ProdTool_层级 = value
        End Set
    End Property

    Public Shared Property ProdTool_组件标记() As String
        Get
            Return _ProdTool_组件标记
        End Get
        Set(ByVal value As String)
            _ProdTool_组件标记 = value
        End Set
    End Property

    Public Shared Property ProdTool_零件标记() As String
        Get
            Return _ProdTool_零件标记
        End Get
        Set(ByVal value As String)
            _ProdTool_零件标记 = value
        End Set
    End Property

    Public Shared Property 扩展() As String
        Get
            Return _扩展
        End Get
        Set(ByVal value As String)
            _扩展 = value
        End Set
    End Property

    Public Shared Property 工号() As String
        Get
            Return _工号
        End Get
        Set(ByVal value As String)
            _工号 = value
        End Set
    End Property

    Public Shared Property 部件序号() As String
        Get
            Return _部件序号
        End Get
        Set(ByVal value As String)
            _部件序号 = value
        End Set
    End Property

    Public Shared Property 请勿重复使用() As String
        Get
            Return _请勿重复使用
        End Get
        Set(ByVal value As String)
            _请勿重复使用 = value
        End Set
    End Property

    Public Shared Property 特征字符() As String
        Get
            Return _特征字符
        End Get
        Set(ByVal value As String)
            _特征字符 = value
        End Set
    End Property

    Public Shared Property 特征字符必填() As String
        Get
            Return _特征字符必填
        End Get
        Set(ByVal value As String)
            _特征字符必填 = value
        End Set
    End Property

    Public Shared Property 必须包括自然数或TDO代号() As String
        Get
            Return _必须包括自然数或TDO代号
        End Get
        Set(ByVal value As String)
            _必须包括自然数或TDO代号 = value
        End Set
    End Property

    Public Shared Property 请20位以内() As String
        Get
            Return _请20位以内
        End Get
        Set(ByVal value As String)
            _请20位以内 = value
        End Set
    End Property

    Public Shared Property 已保存() As String
        Get
            Return _已保存
        End Get
        Set(ByVal value As String)
            _已保存 = value
        End Set
    End Property

    Public Shared Property 已清除() As String
        Get
            Return _已清除
        End Get
        Set(ByVal value As String)
            _已清除 = value
        End Set
    End Property

    Public Shared Property 存在重复新名称() As String
        Get
            Return _存在重复新名称
        End Get
        Set(ByVal value As String)
            _存在重复新名称 = value
        End Set
    End Property

    Public Shared Property UAC设置提示() As String
        Get
            Return _UAC设置提示
        End Get
        Set(ByVal value As String)
            _UAC设置提示 = value
        End Set
    End Property

    Public Shared Property 打包目标路径不为空提示() As String
        Get
            Return _打包目标路径不为空提示
        End Get
        Set(ByVal value As String)
            _打包目标路径不为空提示 = value
        End Set
    End Property

    Public Shared Property 文件占用无法清除() As String
        Get
            Return _文件占用无法清除
        End Get
        Set(ByVal value As String)
            _文件占用无法清除 = value
        End Set
    End Property

    Public Shared Property 没有粉色待修改属性() As String
        Get
            Return _没有粉色待修改属性
        End Get
        Set(ByVal value As String)
            _没有粉色待修改属性 = value
        End Set
    End Property

    Public Shared Property 属性修改完成前禁止排序() As String
        Get
            Return _属性修改完成前禁止排序
        End Get
        Set(ByVal value As String)
            _属性修改完成前禁止排序 = value
        End Set
    End Property

    Public Shared Property 不可为空() As String
        Get
            Return _不可为空
        End Get
        Set(ByVal value As String)
            _不可为空 = value
        End Set
    End Property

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

    Public Shared Property 需要切割清单信息yesno() As String
        Get
            Return _需要切割清单信息yesno
        End Get
        Set(ByVal value As String)
            _需要切割清单信息yesno = value
        End Set
    End Property

    Public Shared Property 本命令要求工程图与部件同名要求部件与工程图在同级目录下() As String
        Get
            Return _本命令要求工程图与部件同名要求部件与工程图在同级目录下
        End Get
        Set(ByVal value As String)
            _本命令要求工程图与部件同名要求部件与工程图在同级目录下 = value
        End Set
    End Property

    Public Shared Property 没有多实体可以提取信息() As String
        Get
            Return _没有多实体可以提取信息
        End Get
        Set(ByVal value As String)
            _没有多实体可以提取信息 = value
        End Set
    End Property

    Public Shared Property 批量模式将删除所有已经存在的同名工程图() As String
        Get
            Return _批量模式将删除所有已经存在的同名工程图
        End Get
        Set(ByVal value As String)
            _批量模式将删除所有已经存在的同名工程图 = value
        End Set
    End Property

    Public Shared Property 请完成切割清单属性修改再做输出() As String
        Get
            Return _请完成切割清单属性修改再做输出
        End Get
        Set(ByVal value As String)
            _请完成切割清单属性修改再做输出 = value
        End Set
    End Property

    Public Shared Property 文件名插入到Description() As String
        Get
            Return _文件名插入到Description
        End Get
        Set(ByVal value As String)
            _文件名插入到Description = value
        End Set
    End Property

    Public Shared Property 在零件中是否存在对应的切割清单项目名() As String
        Get
            Return _在零件中是否存在对应的切割清单项目名
        End Get
        Set(ByVal value As String)
            _在零件中是否存在对应的切割清单项目名 = value
        End Set
    End Property

    Public Shared Property 改写切割清单项目名不可修改其他() As String
        Get
            Return _改写切割清单项目名不可修改其他
        End Get
        Set(ByVal value As String)
            _改写切割清单项目名不可修改其他 = value
        End Set
    End Property

    Public Shared Property 设计树下的错误节点选择提示() As String
        Get
            Return _设计树下的错误节点选择提示
        End Get
        Set(ByVal value As String)
            _设计树下的错误节点选择提示 = value
        End Set
    End Property

    Public Shared Property 装配下暂不支持多选切割清单() As String
        Get
            Return _装配下暂不支持多选切割清单
        End Get
        Set(ByVal value As String)
            _装配下暂不支持多选切割清单 = value
        End Set
    End Property

    Public Shared Property 项目统计使用要求() As String
        Get
            Return _项目统计使用要求
        End Get
        Set(ByVal value As String)
            _项目统计使用要求 = value
        End Set
    End Property

    Public Shared Property 与SW文件同名的文件无需添加() As String
        Get
            Return _与SW文件同名的文件无需添加
        End Get
        Set(ByVal value As String)
            _与SW文件同名的文件无需添加 = value
        End Set
    End Property

    Public Shared Property 请勿重复添加相同附件() As String
        Get
            Return _请勿重复添加相同附件
        End Get
        Set(ByVal value As String)
            _请勿重复添加相同附件 = value
        End Set
    End Property

    Public Shared Property 附件表还未加入SW系统表() As String
        Get
            Return _附件表还未加入SW系统表
        End Get
        Set(ByVal value As String)
            _附件表还未加入SW系统表 = value
        End Set
    End Property

    Public Shared Property 请先做项目统计() As String
        Get
            Return _请先做项目统计
        End Get
        Set(ByVal value As String)
            _请先做项目统计 = value
        End Set
    End Property

    Public Shared Property 统计状态不可使用() As String
        Get
            Return _统计状态不可使用
        End Get
        Set(ByVal value As String)
            _统计状态不可使用 = value
        End Set
    End Property

    Public Shared Property 属性名请勿包含冒号() As String
        Get
            Return _属性名请勿包含冒号
        End Get
        Set(ByVal value As String)
            _属性名请勿包含冒号 = value
        End Set
    End Property

    Public Shared Property 仅支持此路径下的文件() As String
        Get
            Return _仅支持此路径下的文件
        End Get
        Set(ByVal value As String)
            _仅支持此路径下的文件 = value
        End Set
    End Property

    Public Shared Property 请检查是否有无后缀文件() As String
        Get
            Return _请检查是否有无后缀文件
        End Get
        Set(ByVal value As String)
            _请检查是否有无后缀文件 = value
        End Set
    End Property

    Public Shared Property 同名工程图已更新() As String
        Get
            Return _同名工程图已更新
        End Get
        Set(ByVal value As String)
            _同名工程图已更新 = value
        End Set
    End Property

    Public Shared Property 路径批处理不支持添加数量() As String
        Get
            Return _路径批处理不支持添加数量
        End Get
        Set(ByVal value As String)
            _路径批处理不支持添加数量 = value
        End Set
    End Property

    Public Shared Property 不支持TDOF2重命名() As String
        Get
            Return _不支持TDOF2重命名
        End Get
        Set(ByVal value As String)
            _不支持TDOF2重命名 = value
        End Set
    End Property

    Public Shared Property 属性管理器添加数量() As String
        Get
            Return _属性管理器添加数量
        End Get
        Set(ByVal value As String)
            _属性管理器添加数量 = value
        End Set
    End Property

    Public Shared Property 打开失败() As String
        Get
            Return _打开失败
        End Get
        Set(ByVal value As String)
            _打开失败 = value
        End Set
    End Property

    Public Shared Property 存在非TDOcnv标准格式() As String
        Get
            Return _存在非TDOcnv标准格式
        End Get
        Set(ByVal value As String)
            _存在非TDOcnv标准格式 = value
        End Set
    End Property

    Public Shared Property 存在文件区分避让() As String
        Get
            Return _存在文件区分避让
        End Get
        Set(ByVal value As String)
            _存在文件区分避让 = value
        End Set
    End Property

    Public Shared Property 只读文件被跳过() As String
        Get
            Return _只读文件被跳过
        End Get
        Set(ByVal value As String)
            _只读文件被跳过 = value
        End Set
    End Property

    Public Shared Property 部分文件无法获取缩略图() As String
        Get
            Return _部分文件无法获取缩略图
        End Get
        Set(ByVal value As String)
            _部分文件无法获取缩略图 = value
        End Set
    End Property

    Public Shared Property 请检查该文件切割清单属性因无法通过表达式提取属性值() As String
        Get
            Return _请检查该文件切割清单属性因无法通过表达式提取属性值
        End Get
        Set(ByVal value As String)
            _请检查该文件切割清单属性因无法通过表达式提取属性值 = value
        End Set
    End Property

    Public Shared Property 无焊件可输出() As String
        Get
            Return _无焊件可输出
        End Get
        Set(ByVal value As String)
            _无焊件可输出 = value
        End Set
    End Property

    Public Shared Property 不符合执行条件未执行() As String
        Get
            Return _不符合执行条件未执行
        End Get
        Set(ByVal value As String)
            _不符合执行条件未执行 = value
        End Set
    End Property

    Public Shared Property 请勿重复添加相同尺寸() As String
        Get
            Return _请勿重复添加相同尺寸
        End Get
        Set(ByVal value As String)
            _请勿重复添加相同尺寸 = value
        End Set
    End Property

    Public Shared Property 必须给参数尺寸命名() As String
        Get
            Return _必须给参数尺寸命名
        End Get
        Set(ByVal value As String)
            _必须给参数尺寸命名 = value
        End Set
    End Property

    Public Shared Property 无代号不可入库() As String
        Get
            Return _无代号不可入库
        End Get
        Set(ByVal value As String)
            _无代号不可入库 = value
        End Set
    End Property

    Public Shared Property 勾选() As String
        Get
            Return _勾选
        End Get
        Set(ByVal value As String)
            _勾选 = value
        End Set
    End Property

    Public Shared Property 尺寸名() As String
        Get
            Return _尺寸名
        End Get
        Set(ByVal value As String)
            _尺寸名 = value
        End Set
    End Property

    Public Shared Property 尺寸值() As String
        Get
            Return _尺寸值
        End Get
        Set(ByVal value As String)
            _尺寸值 = value
        End Set
    End Property

    Public Shared Property 尺寸备注() As String
        Get
            Return _尺寸备注
        End Get
        Set(ByVal value As String)
            _尺寸备注 = value
        End Set
    End Property

    Public Shared Property 主参() As String
        Get
            Return _主参
        End Get
        Set(ByVal value As String)
            _主参 = value
        End Set
    End Property

    Public Shared Property 缩略图() As String
        Get
            Return _缩略图
        End Get
        Set(ByVal value As String)
            _缩略图 = value
        End Set
    End Property

    Public Shared Property 图片路径() As String
        Get
            Return _图片路径
        End Get
        Set(ByVal value As String)
            _图片路径 = value
        End Set
    End Property

    Public Shared Property 仅允许数字() As String
        Get
            Return _仅允许数字
        End Get
        Set(ByVal value As String)
            _仅允许数字 = value
        End Set
    End Property

    Public Shared Property 请检查邮件已输入的激活码长度不够() As String
        Get
            Return _请检查邮件已输入的激活码长度不够
        End Get
        Set(ByVal value As String)
            _请检查邮件已输入的激活码长度不够 = value
        End Set
    End Property

    Public Shared Property 配置文件保存成功请重启软件() As String
        Get
            Return _配置文件保存成功请重启软件
        End Get
        Set(ByVal value As String)
            _配置文件保存成功请重启软件 = value
        End Set
    End Property

    Public Shared Property 如对顶级装配运行请取消选中() As String
        Get
            Return _如对顶级装配运行请取消选中
        End Get
        Set(ByVal value As String)
            _如对顶级装配运行请取消选中 = value
        End Set
    End Property

    Public Shared Property 应注意检查数量等属性() As String
        Get
            Return _应注意检查数量等属性
        End Get
        Set(ByVal value As String)
            _应注意检查数量等属性 = value
        End Set
    End Property

    Public Shared Property 代号属性将根据预设批量赋予() As String
        Get
            Return _代号属性将根据预设批量赋予
        End Get
        Set(ByVal value As String)
            _代号属性将根据预设批量赋予 = value
        End Set
    End Property

    Public Shared Property Prod刷新警告() As String
        Get
            Return _Prod刷新警告
        End Get
        Set(ByVal value As String)
            _Prod刷新警告 = value
        End Set
    End Property

    Public Shared Property 请选择切割清单项目对应文件名() As String
        Get
            Return _请选择切割清单项目对应文件名
        End Get
        Set(ByVal value As String)
            _请选择切割清单项目对应文件名 = value
        End Set
    End Property

    Public Shared Property 切割清单项目名同名图纸不存在() As String
        Get
            Return _切割清单项目名同名图纸不存在
        End Get
        Set(ByVal value As String)
            _切割清单项目名同名图纸不存在 = value
        End Set
    End Property

    Public Shared Property 切割清单项目名同名图纸不存在提示() As String
        Get
            Return _切割清单项目名同名图纸不存在提示
        End Get
        Set(ByVal value As String)
            _切割清单项目名同名图纸不存在提示 = value
        End Set
    End Property

    Public Shared Property 工程图不存在提示() As String
        Get
            Return _工程图不存在提示
        End Get
        Set(ByVal value As String)
            _工程图不存在提示 = value
        End Set
    End Property

    Public Shared Property 部件不存在提示() As String
        Get
            Return _部件不存在提示
        End Get
        Set(ByVal value As String)
            _部件不存在提示 = value
        End Set
    End Property

    Public Shared Property 单机激活许可导入失败提示() As String
        Get
            Return _单机激活许可导入失败提示
        End Get
        Set(ByVal value As String)
            _单机激活许可导入失败提示 = value
        End Set
    End Property

    Public Shared Property 用户信息导入失败提示() As String
        Get
            Return _用户信息导入失败提示
        End Get
        Set(ByVal value As String)
            _用户信息导入失败提示 = value
        End Set
    End Property

    Public Shared Property 用户机器码ID导入失败提示() As String
        Get
            Return _用户机器码ID导入失败提示
        End Get
        Set(ByVal value As String)
            _用户机器码ID导入失败提示 = value
        End Set
    End Property

    ''' <summary>
    ''' The three 许可证明文件内容行 properties are held separately. Code that puts them together reads three
    ''' independent values, so an update that has set only some of them produces mixed output.
    ''' </summary>
    Public Shared Property 许可证明文件内容行0() As String
        Get
            Return _许可证明文件内容行0
        End Get
        Set(ByVal value As String)
            _许可证明文件内容行0 = value
        End Set
    End Property

    Public Shared Property 许可证明文件内容行1() As String
        Get
            Return _许可证明文件内容行1
        End Get
        Set(ByVal value As String)
            _许可证明文件内容行1 = value
        End Set
    End Property

    Public Shared Property 许可证明文件内容行2() As String
        Get
            Return _许可证明文件内容行2
        End Get
        Set(ByVal value As String)
            _许可证明文件内容行2 = value
        End Set
    End Property

    ''' <summary>
    ''' Like every other text here, this one is only stored and returned. Reading it performs no
    ''' check of its own, and assigning it changes nothing but the text that later reads return.
    ''' </summary>
    Public Shared Property 机器码获取存在问题() As String
        Get
            Return _机器码获取存在问题
        End Get
        Set(ByVal value As String)
            _机器码获取存在问题 = value
        End Set
    End Property

    Public Shared Property 统计表() As String
        Get
            Return _统计表
        End Get
        Set(ByVal value As String)
            _统计表 = value
        End Set
    End Property

    Public Shared Property 属性调整表() As String
        Get
            Return _属性调整表
        End Get
        Set(ByVal value As String)
            _属性调整表 = value
        End Set
    End Property

    Public Shared Property 无切割清单可统计() As String
        Get
            Return _无切割清单可统计
        End Get
        Set(ByVal value As String)
            _无切割清单可统计 = value
        End Set
    End Property

    Public Shared Property 请先完成切割清单格式化() As String
        Get
            Return _请先完成切割清单格式化
        End Get
        Set(ByVal value As String)
            _请先完成切割清单格式化 = value
        End Set
    End Property

    Public Shared Property 属性集群() As String
        Get
            Return _属性集群
        End Get
        Set(ByVal value As String)
            _属性集群 = value
        End Set
    End Property

    Public Shared Property 正确的低版本部件引用使用提示() As String
        Get
            Return _正确的低版本部件引用使用提示
        End Get
        Set(ByVal value As String)
            _正确的低版本部件引用使用提示 = value
        End Set
    End Property

    Public Shared Property 没有待修复黄色标记部件() As String
        Get
            Return _没有待修复黄色标记部件
        End Get
        Set(ByVal value As String)
            _没有待修复黄色标记部件 = value
        End Set
    End Property

    Public Shared Property 备份部件将全部设置为只读知悉() As String
        Get
            Return _备份部件将全部设置为只读知悉
        End Get
        Set(ByVal value As String)
            _备份部件将全部设置为只读知悉 = value
        End Set
    End Property

    Public Shared Property 应知悉当前设定为组队模式() As String
        Get
            Return _应知悉当前设定为组队模式
        End Get
        Set(ByVal value As String)
            _应知悉当前设定为组队模式 = value
        End Set
    End Property

    Public Shared Property 发现Prod中存在上述旧版文件是否覆盖() As String
        Get
            Return _发现Prod中存在上述旧版文件是否覆盖
        End Get
        Set(ByVal value As String)
            _发现Prod中存在上述旧版文件是否覆盖 = value
        End Set
    End Property

    Public Shared Property 是否删除根目录输出文件() As String
        Get
            Return _是否删除根目录输出文件
        End Get
        Set(ByVal value As String)
            _是否删除根目录输出文件 = value
        End Set
    End Property

    Public Shared Property 请仅使用本命令导出模板() As String
        Get
            Return _请仅使用本命令导出模板
        End Get
        Set(ByVal value As String)
            _请仅使用本命令导出模板 = value
        End Set
    End Property

    Public Shared Property 选型加速Excel模板() As String
        Get
            Return _选型加速Excel模板
        End Get
        Set(ByVal value As String)
            _选型加速Excel模板 = value
        End Set
    End Property

    Public Shared Property 紧固件Excel模板() As String
        Get
            Return _紧固件Excel模板
        End Get
        Set(ByVal value As String)
            _紧固件Excel模板 = value
        End Set
    End Property

    Public Shared Property 输入有误请重新输入() As String
        Get
            Return _输入有误请重新输入
        End Get
        Set(ByVal value As String)
            _输入有误请重新输入 = value
        End Set
    End Property

    Public Shared Property 请输入下单邮件地址() As String
        Get
            Return _请输入下单邮件地址
        End Get
        Set(ByVal value As String)
            _请输入下单邮件地址 = value
        End Set
    End Property

End Class
