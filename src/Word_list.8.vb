Partial Public Class Word_list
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

    ''' <summary>
    ''' 成品
    ''' </summary>
    Public Shared Property 成品 As String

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

End Class
