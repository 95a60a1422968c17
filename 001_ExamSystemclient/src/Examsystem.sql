CREATE TABLE [分类省份] (
  [OneselfID] nvarchar(6) NOT NULL
, [省份] nvarchar(40) NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_分类省份] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [分类市地区] (
  [OneselfID] nvarchar(6) NOT NULL
, [市地区] nvarchar(50) NULL
, [省份OneselfID] nvarchar(6) NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_分类市地区] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [分类县份城区] (
  [OneselfID] nvarchar(50) NOT NULL
, [城区县份] nvarchar(60) NULL
, [市地区OneselfID] nvarchar(6) NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_分类县份城区] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [系统版本] (
  [OneselfID] nvarchar(50) NOT NULL
, [数据库版本] nvarchar(50) NULL
, [软件版本] nvarchar(50) NULL
, [数据库升级代码] ntext NULL
, [日期] datetime NULL
, CONSTRAINT [PK_系统版本] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [系统年级] (
  [OneselfID] nvarchar(50) NOT NULL
, [年级] nvarchar(10) NULL
, [排序] int NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_系统年级] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [系统信息] (
  [OneselfID] nvarchar(50) NOT NULL
, [标题] nvarchar(50) NULL
, [信息] ntext NULL
, [日期] datetime NULL
, [新信息] nvarchar(50) NULL
, [用户OneselfID] nvarchar(50) NULL
, CONSTRAINT [PK_系统信息] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户测试成绩] (
  [OneselfID] nvarchar(50) NOT NULL
, [用户OneselfID] nvarchar(50) NULL
, [用户试卷OneselfID] nvarchar(50) NULL
, [用户试卷名] nvarchar(50) NULL
, [用户名] nvarchar(50) NULL
, [地区] nvarchar(200) NULL
, [校名] nvarchar(50) NULL
, [姓名] nvarchar(50) NULL
, [科目] nvarchar(50) NULL
, [分数] numeric(18,2) NULL
, [日期] datetime NULL
, CONSTRAINT [PK_用户测试成绩] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户测试答案] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(50) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, CONSTRAINT [PK_用户测试答案] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户测试评测] (
  [OneselfID] nvarchar(50) NOT NULL
, [用户试卷OneselfID] nvarchar(50) NULL
, [试卷名称] nvarchar(200) NULL
, [评测内容] nvarchar(2000) NULL
, [知识点OneselfID] ntext NULL
, [日期] datetime NULL
, CONSTRAINT [PK_用户测试评测] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户登陆日志] (
  [OneselfID] nvarchar(50) NOT NULL
, [用户OneselfID] nvarchar(50) NULL
, [登陆iip] nvarchar(50) NULL
, [登陆时间] datetime NULL
, [登陆地点] nvarchar(20) NULL
, CONSTRAINT [PK_用户登陆日志] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户分组] (
  [OneselfID] nvarchar(50) NOT NULL
, [用户OneselfID] nvarchar(50) NULL
, [头像] image NULL
, [用户名] nvarchar(50) NULL
, [姓名] nvarchar(50) NULL
, [性别] nvarchar(2) NULL
, [用户性质] nvarchar(50) NULL
, [状态] nvarchar(50) NULL
, CONSTRAINT [PK_用户分组] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户复习重点] (
  [OneselfID] nvarchar(50) NOT NULL
, [学习计划OneselfID] nvarchar(50) NULL
, [用户OneselfID] nvarchar(50) NULL
, [用户分类OneselfID] nvarchar(50) NULL
, [表名] nvarchar(50) NULL
, [标题] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(50) NULL
, [日期] datetime NULL
, CONSTRAINT [PK_用户复习重点] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户年级] (
  [OneselfID] nvarchar(50) NOT NULL
, [校名OneselfID] nvarchar(50) NULL
, [年级] nvarchar(50) NULL
, [排序] int NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户年级] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户日志表] (
  [OneselfID] nvarchar(50) NOT NULL
, [用户OneselfID] nvarchar(50) NULL
, [操作名称] nvarchar(100) NULL
, [表名] nvarchar(50) NULL
, [表OneselfID] nvarchar(50) NULL
, [分数] float NULL
, [状态] nvarchar(50) NULL
, [日期] datetime NULL
, CONSTRAINT [PK_用户日志表] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试卷] (
  [OneselfID] nvarchar(50) NOT NULL
, [分类OneselfID] nvarchar(50) NULL
, [年级OneselfID] nvarchar(50) NULL
, [年份] nvarchar(50) NULL
, [年级] nvarchar(50) NULL
, [试卷名称] nvarchar(200) NULL
, [测试目标] nvarchar(4000) NULL
, [试卷类别] nvarchar(50) NULL
, [命题人] nvarchar(50) NULL
, [状态] nvarchar(50) NULL
, [试卷题数] int NULL
, [ID列表] nvarchar(2000) NULL
, [考试标记] nvarchar(50) NULL
, [测试时间] int NULL
, [出题日期] datetime NULL
, [新试卷] nvarchar(50) NULL
, [日期] datetime NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, [用户OneselfID] nvarchar(4000) NULL
, CONSTRAINT [PK_用户试卷] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试卷类别] (
  [OneselfID] nvarchar(50) NOT NULL
, [年级OneselfID] nvarchar(50) NULL
, [试卷类别] nvarchar(50) NULL
, [排序] int NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试卷类别] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试卷年份] (
  [oneselfID] nvarchar(50) NOT NULL
, [年份] nvarchar(50) NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试卷年份] PRIMARY KEY ([oneselfID])
)
GO
CREATE TABLE [用户试卷适用级别] (
  [oneselfID] nvarchar(50) NOT NULL
, [适用级别] nvarchar(50) NULL
, [排序] int NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试卷适用级别] PRIMARY KEY ([oneselfID])
)
GO
CREATE TABLE [用户试题参考答案] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案c1] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案c1] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案c2] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案c2] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案c3] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案c3] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案c4] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案c4] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案c5] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案c5] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案c6] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案c6] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案c8] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案c8] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案c9] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案c9] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案g1] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案g1] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案g2] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案g2] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案g3] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案g3] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案gk] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案gk] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案zk] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案zk] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题错误表] (
  [OneselfID] nvarchar(50) NOT NULL
, [试卷OneselfID] nvarchar(50) NULL
, [试题OneselfID] nvarchar(50) NULL
, [试卷名称] nvarchar(300) NULL
, [试题名称] nvarchar(500) NULL
, [提交原因] nvarchar(2000) NULL
, [演试过程] image NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, [状态] nvarchar(50) NULL
, CONSTRAINT [PK_用户试题错误表] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题分类] (
  [OneselfID] nvarchar(50) NOT NULL
, [名称] nvarchar(50) NULL
, [备注] nvarchar(150) NULL
, [FatherID] nvarchar(50) NULL
, [排序] int NULL
, [日期] datetime NULL
, [状态] nvarchar(50) NULL
, [试题资料] nvarchar(50) NULL
, [对应试题库] nvarchar(50) NULL
, [对答案库] nvarchar(50) NULL
, [价格] int NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题分类] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加人OneselfID] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(50) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库c1] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库c1] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库c2] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NOT NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库c2] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库c3] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NOT NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库c3] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库c4] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NOT NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库c4] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库c5] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库c5] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库c6] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NOT NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库c6] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库c7] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NOT NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库c7] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库c8] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库c8] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库c9] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库c9] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库g2] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库g2] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库g3] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库g3] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库gk] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库gk] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库ZK] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [文理] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库ZK] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题难度] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题难度] nvarchar(50) NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, [排序] int NULL
, CONSTRAINT [PK_用户试题难度] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户所试题属试卷名] (
  [oneselfID] nvarchar(50) NOT NULL
, [试题分类oneselfID] nvarchar(50) NULL
, [所属试卷名] nvarchar(50) NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, [排序] int NULL
, CONSTRAINT [PK_用户所试题属试卷名] PRIMARY KEY ([oneselfID])
)
GO
CREATE TABLE [用户题型] (
  [OneSelfID] nvarchar(50) NOT NULL
, [题型] nvarchar(50) NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, [排序] int NULL
, CONSTRAINT [PK_用户题型] PRIMARY KEY ([OneSelfID])
)
GO
CREATE TABLE [用户校名] (
  [OneselfID] nvarchar(50) NOT NULL
, [分类县份城区OneselfID] nvarchar(50) NULL
, [校名] nvarchar(100) NULL
, [详细地址] nvarchar(500) NULL
, [校办电话] nvarchar(50) NULL
, [联系人] nvarchar(50) NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, [排序] int IDENTITY (1,1) NOT NULL
, CONSTRAINT [PK_用户校名] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户学户学习计划] (
  [OneselfID] nvarchar(50) NOT NULL
, [计划分类OneselfID] nvarchar(50) NULL
, [目标] nvarchar(500) NULL
, [题数] int NULL
, [难度] nvarchar(50) NULL
, [单元] nvarchar(50) NULL
, [起始日期] datetime NULL
, [终止日期] nvarchar(50) NULL
, [测试分数] numeric(18,2) NULL
, [达标分数] numeric(18,2) NULL
, [是否达标] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加用户OneselfID] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户学户学习计划] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户学习测试] (
  [OneselfID] nvarchar(50) NOT NULL
, [学习计划OneselfID] nvarchar(50) NULL
, [试卷名称] nvarchar(200) NULL
, [试卷题数] int NULL
, [ID列表] nvarchar(2000) NULL
, [测试时间] int NULL
, [出题日期] datetime NULL
, CONSTRAINT [PK_用户学习测试] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户学习计划分类] (
  [OneselfID] nvarchar(50) NOT NULL
, [名称] nvarchar(50) NULL
, [用户OneselfID] nvarchar(50) NULL
, [分类OneselfID] nvarchar(50) NULL
, [备注] nvarchar(500) NULL
, CONSTRAINT [PK_用户学习计划分类] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [Email] (
  [OneselfID] nvarchar(50) NOT NULL
, [用户OneselfID] nvarchar(50) NULL
, [主题] nvarchar(500) NULL
, [发件人] nvarchar(50) NULL
, [收件人] ntext NULL
, [内容] ntext NULL
, [创建日期] nvarchar(10) NULL
, CONSTRAINT [PK_Email] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [Email标题关键字] (
  [OneselfID] nvarchar(50) NOT NULL
, [邮件名称OneselfID] nvarchar(50) NULL
, [标题关键字] nvarchar(300) NULL
, CONSTRAINT [PK_Email标题关键字] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [Email发件信息] (
  [OneselfID] nvarchar(50) NOT NULL
, [用户OneselfID] nvarchar(50) NULL
, [Email] nvarchar(50) NULL
, [用户名] nvarchar(50) NULL
, [密码] nvarchar(50) NULL
, [smtp] nvarchar(50) NULL
, [Pop3] nvarchar(50) NULL
, [port] nvarchar(50) NULL
, CONSTRAINT [PK_Email发件信息] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户分类] (
  [OneselfID] nvarchar(50) NOT NULL
, [分类] nvarchar(200) NULL
, [类别] nvarchar(50) NULL
, [FatherID] nvarchar(50) NULL
, [用户OneselfID] nvarchar(50) NULL
, CONSTRAINT [PK_用户分类] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题参考答案c7] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题OneselfID] nvarchar(50) NULL
, [编号] nvarchar(50) NULL
, [用户答案] nvarchar(2000) NULL
, [用户分析] image NULL
, [用户分析文件名] nvarchar(50) NULL
, [用户分析文件类型] nvarchar(50) NULL
, [用户答题日期] datetime NULL
, [参考答案] nvarchar(2000) NULL
, [答案关键字] nvarchar(300) NULL
, [正确得分比] int NULL
, [分数] float NULL
, [分析] image NULL
, [分析文件名] nvarchar(50) NULL
, [分析文件类型] nvarchar(50) NULL
, [知识点OneselfID] ntext NULL
, [得分] float NULL
, [日期] datetime NULL
, [审核] nvarchar(50) NULL
, [审核用户OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [添加OneselfID] nvarchar(50) NULL
, [添加用户] nvarchar(50) NULL
, [添加姓名] nvarchar(50) NULL
, [添加日期] datetime NULL
, CONSTRAINT [PK_用户试题参考答案c7] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [用户试题库g1] (
  [OneselfID] nvarchar(50) NOT NULL
, [试题分类OneselfID] nvarchar(50) NULL
, [添加人OneselfID] nvarchar(50) NULL
, [题型] nvarchar(50) NULL
, [难度] nvarchar(50) NULL
, [适用级别] nvarchar(50) NULL
, [添加日期] datetime NULL
, [添加用户] nvarchar(50) NULL
, [添加人姓名] nvarchar(50) NULL
, [标题] nvarchar(500) NULL
, [试题内容预览] nvarchar(1000) NULL
, [文理] nvarchar(50) NULL
, [试题内容] image NULL
, [文件名] nvarchar(50) NULL
, [文件名类型] nvarchar(50) NULL
, [分数] float NULL
, [所属试卷名] nvarchar(100) NULL
, [提取次数] int NULL
, [提取日期] datetime NULL
, [审核OneselfID] nvarchar(50) NULL
, [审核用户] nvarchar(50) NULL
, [审核人姓名] nvarchar(50) NULL
, [审核日期] datetime NULL
, [推荐程度] int NULL
, [选取标志] int NULL
, [屏蔽标志] int NULL
, [日期] datetime NULL
, [试题资料] nvarchar(50) NULL
, [知识点OneselfID] nvarchar(2000) NULL
, [状态] nvarchar(50) NULL
, [是否免费] nvarchar(50) NULL
, [出售价格] int NULL
, [FatherID] nvarchar(50) NULL
, [添加人FatherID] nvarchar(50) NULL
, [知识点Father] nvarchar(2000) NULL
, CONSTRAINT [PK_用户试题库g1] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [数据库升级SQL] (
  [OneselfID] nvarchar(50) NOT NULL
, [数据库升级SQL] ntext NULL
, [日期] datetime NULL
, CONSTRAINT [PK_数据库升级SQL] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [个人收发信息] (
  [OneselfID] nvarchar(50) NOT NULL
, [用户分类OneselfID] nvarchar(50) NULL
, [用户发送OneselfID] nvarchar(50) NULL
, [发送日期] datetime NULL
, [标题] nvarchar(200) NULL
, [内容] ntext NULL
, [知识点OneselfID] ntext NULL
, [用户接收OneselfID] nvarchar(4000) NULL
, [状态] nvarchar(50) NULL
, [日期] datetime NULL
, CONSTRAINT [PK_个人收发信息] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [Email接收服务器] (
  [OneselfID] nvarchar(50) NOT NULL
, [用户OneselfID] nvarchar(50) NULL
, [接收服务器] nvarchar(50) NULL
, CONSTRAINT [PK_Email接收服务器] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [EmailQQ号段] (
  [OneselfID] nvarchar(50) NOT NULL
, [用户OneselfID] nvarchar(50) NULL
, [起始QQ号] nvarchar(50) NULL
, [终止QQ号] nvarchar(50) NULL
, CONSTRAINT [PK_EmailQQ号段] PRIMARY KEY ([OneselfID])
)
GO
CREATE TABLE [Email接收用户] (
  [OneselfID] nvarchar(50) NOT NULL
, [邮件接收用户] nvarchar(50) NULL
, CONSTRAINT [PK_Email接收用户] PRIMARY KEY ([OneselfID])
)
GO