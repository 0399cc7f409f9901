Partial Public Class Language_en
    Inherits Language_zh
    ''' <summary>
    ''' Every property here is an auto-implemented override with no initializer, so each one reads
    ''' Nothing until something assigns it. An overriding auto-property keeps its own backing field,
    ''' so a value stored here is what callers get through a Language_en instance, even when they
    ''' hold it as Language_zh. Renaming a property here breaks the build, because Overrides needs a
    ''' matching Overridable member in Language_zh.
    ''' </summary>
    Public Overrides Property 数量大于1的部件不可刷新 As String
    Public Overrides Property 移动到Prod As String
    Public Overrides Property 件生产文件未经替换 As String
    Public Overrides Property 是否清除Prod存储库外原文件 As String
    Public Overrides Property 移动了 As String
    Public Overrides Property 替换了 As String
    Public Overrides Property 在SW文件同级目录发现生产文件 As String
    Public Overrides Property 如果Prod存储库中已存在相同文件 As String
    Public Overrides Property 仅装配下可添加数量属性 As String
    Public Overrides Property 属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 As String
    Public Overrides Property 不支持路径批处理赋予数量 As String
    Public Overrides Property Prodtools不建议添加属性数量 As String
    Public Overrides Property 请输入占位位数 As String

    ''' <summary>
    ''' The ProdTool_ labels follow the same rule as the rest. A new label must exist in Language_zh
    ''' before it can be overridden here, and an English value left unset stays Nothing.
    ''' </summary>
    Public Overrides Property ProdTool_装配名 As String
    Public Overrides Property ProdTool_短日期 As String
    Public Overrides Property ProdTool_版本自定义 As String
    Public Overrides Property ProdTool_TDO项目名有扩展 As String
    Public Overrides Property ProdTool_TDO项目名 As String
    Public Overrides Property ProdTool_文件名 As String
    Public Overrides Property ProdTool_位限数 As String
    Public Overrides Property ProdTool_TDO代号 As String
    Public Overrides Property ProdTool_属性 As String
    Public Overrides Property ProdTool_自定义 As String
    Public Overrides Property ProdTool_自然数 As String
    Public Overrides Property ProdTool_层级 As String
    Public Overrides Property ProdTool_组件标记 As String
    Public Overrides Property ProdTool_零件标记 As String
    Public Overrides Property 扩展 As String
    Public Overrides Property 工号 As String
    Public Overrides Property 部件序号 As String
    Public Overrides Property 请勿重复使用 As String
    Public Overrides Property 特征字符 As String
    Public Overrides Property 特征字符必填 As String
    Public Overrides Property 必须包括自然数或TDO代号 As String
    Public Overrides Property 请20位以内 As String

    Public Overrides Property 已保存 As String
    Public Overrides Property 已清除 As String

    Public Overrides Property 存在重复新名称 As String
    Public Overrides Property UAC设置提示 As String
    Public Overrides Property 打包目标路径不为空提示 As String
    Public Overrides Property 文件占用无法清除 As String
    Public Overrides Property 没有粉色待修改属性 As String
    Public Overrides Property 属性修改完成前禁止排序 As String
    Public Overrides Property 不可为空 As String
    Public Overrides Property 需要切割清单信息yesnocancel As String
    Public Overrides Property 需要切割清单信息yesno As String
    Public Overrides Property 本命令要求工程图与部件同名要求部件与工程图在同级目录下 As String
    Public Overrides Property 没有多实体可以提取信息 As String
    Public Overrides Property 批量模式将删除所有已经存在的同名工程图 As String
    Public Overrides Property 请完成切割清单属性修改再做输出 As String
    Public Overrides Property 文件名插入到Description As String
    Public Overrides Property 在零件中是否存在对应的切割清单项目名 As String
    Public Overrides Property 改写切割清单项目名不可修改其他 As String
    Public Overrides Property 设计树下的错误节点选择提示 As String
    Public Overrides Property 装配下暂不支持多选切割清单 As String
    Public Overrides Property 项目统计使用要求 As String
    Public Overrides Property 与SW文件同名的文件无需添加 As String
    Public Overrides Property 请勿重复添加相同附件 As String
    Public Overrides Property 附件表还未加入SW系统表 As String
    Public Overrides Property 请先做项目统计 As String
    Public Overrides Property 统计状态不可使用 As String
    Public Overrides Property 属性名请勿包含冒号 As String
    Public Overrides Property 仅支持此路径下的文件 As String
    Public Overrides Property 请检查是否有无后缀文件 As String
    Public Overrides Property 同名工程图已更新 As String
    Public Overrides Property 路径批处理不支持添加数量 As String
    Public Overrides Property 不支持TDOF2重命名 As String
    Public Overrides Property 属性管理器添加数量 As String
    Public Overrides Property 打开失败 As String
    Public Overrides Property 存在非TDOcnv标准格式 As String
    Public Overrides Property 存在文件区分避让 As String
    Public Overrides Property 只读文件被跳过 As String
    Public Overrides Property 部分文件无法获取缩略图 As String
    Public Overrides Property 请检查该文件切割清单属性因无法通过表达式提取属性值 As String
    Public Overrides Property 无焊件可输出 As String
    Public Overrides Property 不符合执行条件未执行 As String
    Public Overrides Property 请勿重复添加相同尺寸 As String
    Public Overrides Property 必须给参数尺寸命名 As String
    Public Overrides Property 无代号不可入库 As String
    Public Overrides Property 勾选 As String
    Public Overrides Property 尺寸名 As String
    Public Overrides Property 尺寸值 As String
    Public Overrides Property 尺寸备注 As String
    Public Overrides Property 主参 As String
    Public Overrides Property 缩略图 As String
    Public Overrides Property 图片路径 As String
    Public Overrides Property 仅允许数字 As String
    Public Overrides Property 请检查邮件已输入的激活码长度不够 As String
    Public Overrides Property 配置文件保存成功请重启软件 As String
    Public Overrides Property 如对顶级装配运行请取消选中 As String
    Public Overrides Property 应注意检查数量等属性 As String
    Public Overrides Property 代号属性将根据预设批量赋予 As String
    Public Overrides Property Prod刷新警告 As String
    Public Overrides Property 请选择切割清单项目对应文件名 As String
    Public Overrides Property 切割清单项目名同名图纸不存在 As String
    Public Overrides Property 切割清单项目名同名图纸不存在提示 As String
    Public Overrides Property 工程图不存在提示 As String
    Public Overrides Property 部件不存在提示 As String

    Public Overrides Property 单机激活许可导入失败提示 As String
    Public Overrides Property 用户信息导入失败提示 As String
    Public Overrides Property 用户机器码ID导入失败提示 As String

    ''' <summary>
    ''' The numbered lines are separate properties rather than one list. A further line needs its
    ''' own Overridable member in Language_zh first, because an Overrides declaration cannot add a
    ''' member the base class lacks.
    ''' </summary>
    Public Overrides Property 许可证明文件内容行0 As String
    Public Overrides Property 许可证明文件内容行1 As String
    Public Overrides Property 许可证明文件内容行2 As String

    Public Overrides Property 机器码获取存在问题 As String
    Public Overrides Property 统计表 As String
    Public Overrides Property 属性调整表 As String
    Public Overrides Property 无切割清单可统计 As String
    Public Overrides Property 请先完成切割清单格式化 As String
    Public Overrides Property 属性集群 As String
    Public Overrides Property 正确的低版本部件引用使用提示 As String
    Public Overrides Property 没有待修复黄色标记部件 As String
    Public Overrides Property 备份部件将全部设置为只读知悉 As String

    Public Overrides Property 应知悉当前设定为组队模式 As String
    Public Overrides Property 发现Prod中存在上述旧版文件是否覆盖 As String
    Public Overrides Property 是否删除根目录输出文件 As String

    Public Overrides Property 请仅使用本命令导出模板 As String
    Public Overrides Property 选型加速Excel模板 As String '选型加速Excel模板
    Public Overrides Property 紧固件Excel模板 As String
    Public Overrides Property 输入有误请重新输入 As String
    Public Overrides Property 请输入下单邮件地址 As String

    Public Overrides Property 默认配置名 As String
End Class
