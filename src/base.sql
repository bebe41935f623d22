-- base.db: the code lists that the entry windows' code fields choose from (CODE) and the
-- lock state of each recommendation form type (WORDINFO). base.db stands beside the document:
--   sqlite3 base.db < base.sql
-- PARENTCODE 0 marks a top-level code; the trees (subject, source, recUnit) nest under it.
CREATE TABLE CODE (
  CODE TEXT NOT NULL,
  NAME TEXT NOT NULL,
  PARENTCODE TEXT NOT NULL DEFAULT '0',
  TAG TEXT NOT NULL
);

CREATE TABLE WORDINFO (
  TYPE TEXT PRIMARY KEY,
  PASSWORD TEXT NOT NULL DEFAULT '',
  LOCKED TEXT NOT NULL DEFAULT 'false',
  DATAFILE TEXT NOT NULL DEFAULT ''
);

INSERT INTO WORDINFO (TYPE) VALUES ('1'), ('2'), ('3'), ('4'), ('5'), ('A'), ('B'), ('C');

INSERT INTO CODE (CODE, NAME, PARENTCODE, TAG) VALUES
-- 推荐单位（学校）：省份下列学校，学校代码为推荐号的前4位
('11', '北京市', '0', 'recUnit'),
('0001', '北京大学', '11', 'recUnit'),
('0003', '清华大学', '11', 'recUnit'),
('31', '上海市', '0', 'recUnit'),
('0246', '复旦大学', '31', 'recUnit'),
('0248', '上海交通大学', '31', 'recUnit'),
-- 学科分类（GB/T 13745）
('110', '数学', '0', 'subject'),
('11014', '代数学', '110', 'subject'),
('11017', '几何学', '110', 'subject'),
('140', '物理学', '0', 'subject'),
('14030', '光学', '140', 'subject'),
('14040', '声学', '140', 'subject'),
('520', '计算机科学技术', '0', 'subject'),
('52020', '人工智能', '520', 'subject'),
('52040', '计算机软件', '520', 'subject'),
-- 任务来源
('A', '国家计划', '0', 'source'),
('A1', '国家科技攻关计划', 'A', 'source'),
('A2', '863计划', 'A', 'source'),
('A3', '973计划', 'A', 'source'),
('A4', '其他计划', 'A', 'source'),
('B', '部委计划', '0', 'source'),
('C', '省、市、自治区计划', '0', 'source'),
('D', '基金', '0', 'source'),
('D1', '国家自然科学基金', 'D', 'source'),
('D2', '其他基金', 'D', 'source'),
('E', '企业', '0', 'source'),
('F', '国际合作', '0', 'source'),
('G', '非职务', '0', 'source'),
('H', '自选', '0', 'source'),
('I', '其他', '0', 'source'),
-- 学科评审组、国家奖学科评审组
('01', '数学与力学', '0', 'reviewGroup'),
('02', '物理学与天文学', '0', 'reviewGroup'),
('03', '化学与化工', '0', 'reviewGroup'),
('04', '信息科学', '0', 'reviewGroup'),
('01', '数理', '0', 'countryReviewGroup'),
('02', '化学', '0', 'countryReviewGroup'),
('03', '信息', '0', 'countryReviewGroup'),
-- 密级、是否、奖励类别
('9', '非密', '0', 'secrecyLevel'),
('1', '秘密', '0', 'secrecyLevel'),
('2', '机密', '0', 'secrecyLevel'),
('1', '是', '0', 'yesOrNo'),
('2', '否', '0', 'yesOrNo'),
('1', '一等奖', '0', 'awardCls'),
('2', '二等奖', '0', 'awardCls'),
-- 国民经济行业（GB/T 4754）
('A', '农、林、牧、渔业', '0', 'industry'),
('C', '制造业', '0', 'industry'),
('I', '信息传输、软件和信息技术服务业', '0', 'industry'),
('M', '科学研究和技术服务业', '0', 'industry'),
-- 完成人、完成单位
('1', '男', '0', 'sex'),
('2', '女', '0', 'sex'),
('01', '汉族', '0', 'nation'),
('02', '蒙古族', '0', 'nation'),
('03', '回族', '0', 'nation'),
('01', '中国共产党', '0', 'parties'),
('13', '群众', '0', 'parties'),
('156', '中国', '0', 'country'),
('840', '美国', '0', 'country'),
('156', '中国', '0', 'country2'),
('392', '日本', '0', 'country2'),
('11', '北京市', '0', 'province'),
('31', '上海市', '0', 'province'),
('1', '高等院校', '0', 'companyNature'),
('2', '科研院所', '0', 'companyNature'),
('3', '企业', '0', 'companyNature'),
('1', '博士', '0', 'degree'),
('2', '硕士', '0', 'degree'),
('3', '学士', '0', 'degree'),
('1', '研究生', '0', 'degreeOfEducation'),
('2', '大学本科', '0', 'degreeOfEducation'),
('1', '教授', '0', 'technicalTitle'),
('2', '副教授', '0', 'technicalTitle'),
('3', '研究员', '0', 'technicalTitle'),
('1', '发明专利', '0', 'intellectualProperty'),
('2', '实用新型专利', '0', 'intellectualProperty'),
('3', '软件著作权', '0', 'intellectualProperty');
