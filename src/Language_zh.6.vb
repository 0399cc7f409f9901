Partial Public Class Language_zh
    ''' <summary>
    ''' Every member is an auto-implemented String property with no initializer, so each one is
    ''' Nothing until something assigns it. A caller that shows a text nobody has filled in gets
    ''' Nothing, not an empty string.
    ''' </summary>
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
    Public Overridable Property 移动到Prod As String
    Public Overridable Property 件生产文件未经替换 As String
    Public Overridable Property 是否清除Prod存储库外原文件 As String
    Public Overridable Property 移动了 As String
    Public Overridable Property 替换了 As String
    Public Overridable Property 在SW文件同级目录发现生产文件 As String
    Public Overridable Property 如果Prod存储库中已存在相同文件 As String
    Public Overridable Property 仅装配下可添加数量属性 As String
    Public Overridable Property 属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 As String
    Public Overridable Property 不支持路径批处理赋予数量 As String
    Public Overridable Property Prodtools不建议添加属性数量 As String
    Public Overridable Property 请输入占位位数 As String
    ''' <summary>
    ''' The ProdTool_ entries form one group sharing a prefix. Keep the prefix when adding to the
    ''' group, so the naming stays consistent.
    ''' </summary>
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
    Public Overridable Property 扩展 As String
    Public Overridable Property 工号 As String
    Public Overridable Property 部件序号 As String
    Public Overridable Property 请勿重复使用 As String
    Public Overridable Property 特征字符 As String
    Public Overridable Property 特征字符必填 As String
    Public Overridable Property 必须包括自然数或TDO代号 As String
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
    ''' The yesnocancel and yesno variants are separate properties. Each can be worded for its own
    ''' case, so a change to one does not carry over to the other.
    ''' </summary>
    Public Overridable Property 需要切割清单信息yesnocancel As String
    Public Overridable Property 需要切割清单信息yesno As String
    Public Overridable Property 本命令要求工程图与部件同名要求部件与工程图在同级目录下 As String
    Public Overridable Property 没有多实体可以提取信息 As String
    Public Overridable Property 批量模式将删除所有已经存在的同名工程图 As String
    Public Overridable Property 请完成切割清单属性修改再做输出 As String
    Public Overridable Property 文件名插入到Description As String
    Public Overridable Property 在零件中是否存在对应的切割清单项目名 As String
    Public Overridable Property 改写切割清单项目名不可修改其他 As String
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
    Public Overridable Property 存在文件区分避让 As String
    Public Overridable Property 只读文件被跳过 As String
    Public Overridable Property 部分文件无法获取缩略图 As String
    Public Overridable Property 请检查该文件切割清单属性因无法通过表达式提取属性值 As String
    Public Overridable Property 无焊件可输出 As String
    Public Overridable Property 不符合执行条件未执行 As String
    Public Overridable Property 请勿重复添加相同尺寸 As String
    Public Overridable Property 必须给参数尺寸命名 As String
    Public Overridable Property 无代号不可入库 As String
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
    Public Overridable Property 切割清单项目名同名图纸不存在 As String
    Public Overridable Property 切割清单项目名同名图纸不存在提示 As String
    Public Overridable Property 工程图不存在提示 As String
    Public Overridable Property 部件不存在提示 As String
    Public Overridable Property 单机激活许可导入失败提示 As String
    Public Overridable Property 用户信息导入失败提示 As String
    Public Overridable Property 用户机器码ID导入失败提示 As String
    ''' <summary>
    ''' The numbered lines are three independent properties rather than a list. A further line would
    ''' need its own property, and the numbering is by name only.
    ''' </summary>
    Public Overridable Property 许可证明文件内容行0 As String
    Public Overridable Property 许可证明文件内容行1 As String
    Public Overridable Property 许可证明文件内容行2 As String
    Public Overridable Property 机器码获取存在问题 As String
    Public Overridable Property 统计表 As String
    Public Overridable Property 属性调整表 As String
    Public Overridable Property 无切割清单可统计 As String
    Public Overridable Property 请先完成切割清单格式化 As String
    Public Overridable Property 属性集群 As String
    Public Overridable Property 正确的低版本部件引用使用提示 As String
End Class
