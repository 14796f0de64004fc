-- Calcam.sql: the Access database Calcam.mdb written as an SQL script for the program's SQLite
-- stand-in of the Jet OLE DB provider (stubs/OleDb.vb), which loads this whole file into an
-- in-memory SQLite database and runs the program's own queries against it unchanged.
-- Product, packaging and refrigeration figures are taken from public refrigeration handbook
-- tables where they exist (freezing points, specific heats and latent heat in kcal/kg and
-- kcal/kg.°C, respiration heat in kcal per tonne per 24 h); the rest are plausible sample values.
-- Numbers are DOUBLE (SQLite REAL would reach the program as Single), text is COLLATE NOCASE
-- (Jet compares text without regard to case), flags are deleted BOOLEAN holding 0.
-- tUtilizador ships with its schema and no row: the serial check stays in force.

CREATE TABLE tUtilizador (utilizador TEXT COLLATE NOCASE, id_tipo INTEGER);

CREATE TABLE tTipoProduto (id_tipo_produto INTEGER, Tipo_Produto TEXT COLLATE NOCASE, Tipo_Produto_EN TEXT COLLATE NOCASE, deleted BOOLEAN);
INSERT INTO tTipoProduto (id_tipo_produto, Tipo_Produto, Tipo_Produto_EN, deleted) VALUES
(1, 'Carne', 'Meat', 0),
(2, 'Peixe', 'Fish', 0),
(3, 'Legumes', 'Vegetables', 0),
(4, 'Fruta', 'Fruit', 0),
(5, 'Lacticínios', 'Dairy Products', 0),
(6, 'Diversos', 'Miscellaneous', 0);

CREATE TABLE tProdutos (id_tipo_produto INTEGER, produto TEXT COLLATE NOCASE, produto_EN TEXT COLLATE NOCASE);
INSERT INTO tProdutos (id_tipo_produto, produto, produto_EN) VALUES
(1, 'Vaca', 'Cow'),
(1, 'Porco', 'Pork'),
(1, 'Borrego', 'Lamb'),
(1, 'Frango', 'Chicken'),
(1, 'Peru', 'Turkey'),
(2, 'Pescada', 'Hake'),
(2, 'Bacalhau', 'Cod'),
(2, 'Sardinha', 'Sardine'),
(2, 'Salmão', 'Salmon'),
(2, 'Camarão', 'Shrimp'),
(3, 'Couve-Flor', 'Cauliflower'),
(3, 'Alface', 'Lettuce'),
(3, 'Batata', 'Potato'),
(3, 'Cenoura', 'Carrot'),
(3, 'Cebola', 'Onion'),
(3, 'Espinafres', 'Spinach'),
(4, 'Maça', 'Apple'),
(4, 'Pêra', 'Pear'),
(4, 'Laranja', 'Orange'),
(4, 'Pêssego', 'Peach'),
(4, 'Morango', 'Strawberry'),
(4, 'Uva', 'Grape'),
(5, 'Leite', 'Milk'),
(5, 'Natas', 'Cream'),
(5, 'Queijo', 'Cheese'),
(5, 'Iogurte', 'Yogurt'),
(5, 'Gelado', 'Ice Cream'),
(6, 'Ovos', 'Eggs'),
(6, 'Pão', 'Bread'),
(6, 'Cerveja', 'Beer'),
(6, 'Gelo', 'Ice');

-- ponto_congelacao: highest freezing point (°C); calor_esp_acima_cong / calor_esp_abaixo_cong:
-- specific heat above / below freezing (kcal/kg.°C); calor_latente_cong: latent heat of freezing
-- (kcal/kg); calor_resp_15 / calor_resp_0: heat of respiration at 15 °C / 0 °C (kcal/t per 24 h,
-- 0 for products that do not respire).
CREATE TABLE tTabela5 (produto TEXT COLLATE NOCASE NOT NULL, produto_EN TEXT COLLATE NOCASE NOT NULL, ponto_congelacao DOUBLE NOT NULL, calor_esp_acima_cong DOUBLE NOT NULL, calor_esp_abaixo_cong DOUBLE NOT NULL, calor_latente_cong DOUBLE NOT NULL, calor_resp_15 DOUBLE NOT NULL, calor_resp_0 DOUBLE NOT NULL);
INSERT INTO tTabela5 (produto, produto_EN, ponto_congelacao, calor_esp_acima_cong, calor_esp_abaixo_cong, calor_latente_cong, calor_resp_15, calor_resp_0) VALUES
('Vaca', 'Cow', -1.7, 0.74, 0.4, 54.4, 0.0, 0.0),
('Porco', 'Pork', -2.2, 0.68, 0.38, 48.0, 0.0, 0.0),
('Borrego', 'Lamb', -1.9, 0.72, 0.4, 52.0, 0.0, 0.0),
('Frango', 'Chicken', -2.8, 0.79, 0.42, 59.2, 0.0, 0.0),
('Peru', 'Turkey', -2.8, 0.76, 0.41, 56.0, 0.0, 0.0),
('Pescada', 'Hake', -2.2, 0.84, 0.44, 64.0, 0.0, 0.0),
('Bacalhau', 'Cod', -2.2, 0.85, 0.44, 64.8, 0.0, 0.0),
('Sardinha', 'Sardine', -2.2, 0.76, 0.41, 56.0, 0.0, 0.0),
('Salmão', 'Salmon', -2.2, 0.74, 0.4, 54.4, 0.0, 0.0),
('Camarão', 'Shrimp', -2.2, 0.86, 0.45, 66.4, 0.0, 0.0),
('Couve-Flor', 'Cauliflower', -0.8, 0.94, 0.48, 73.6, 1651.0, 361.0),
('Alface', 'Lettuce', -0.2, 0.96, 0.48, 76.0, 929.0, 206.0),
('Batata', 'Potato', -0.6, 0.82, 0.43, 61.7, 351.0, 186.0),
('Cenoura', 'Carrot', -1.4, 0.9, 0.46, 70.4, 1197.0, 310.0),
('Cebola', 'Onion', -0.8, 0.9, 0.46, 70.4, 372.0, 124.0),
('Espinafres', 'Spinach', -0.3, 0.94, 0.48, 74.4, 3612.0, 413.0),
('Maça', 'Apple', -1.1, 0.87, 0.45, 67.2, 1032.0, 206.0),
('Pêra', 'Pear', -1.6, 0.86, 0.45, 66.4, 1548.0, 248.0),
('Laranja', 'Orange', -0.8, 0.89, 0.46, 68.8, 784.0, 103.0),
('Pêssego', 'Peach', -0.9, 0.91, 0.47, 71.2, 1816.0, 310.0),
('Morango', 'Strawberry', -0.8, 0.92, 0.47, 72.0, 4128.0, 908.0),
('Uva', 'Grape', -2.1, 0.86, 0.45, 65.6, 413.0, 83.0),
('Leite', 'Milk', -0.6, 0.93, 0.46, 69.6, 0.0, 0.0),
('Natas', 'Cream', -2.2, 0.66, 0.36, 45.6, 0.0, 0.0),
('Queijo', 'Cheese', -12.9, 0.5, 0.31, 29.6, 0.0, 0.0),
('Iogurte', 'Yogurt', -1.0, 0.9, 0.46, 70.4, 0.0, 0.0),
('Gelado', 'Ice Cream', -5.6, 0.78, 0.45, 47.8, 0.0, 0.0),
('Ovos', 'Eggs', -2.2, 0.73, 0.4, 53.3, 0.0, 0.0),
('Pão', 'Bread', -8.0, 0.7, 0.34, 27.8, 0.0, 0.0),
('Cerveja', 'Beer', -2.2, 0.92, 0.47, 71.7, 0.0, 0.0),
('Gelo', 'Ice', 0.0, 1.0, 0.5, 80.0, 0.0, 0.0);

CREATE TABLE tIsolamentos (tipo_isolamento TEXT COLLATE NOCASE, tipo_isolamento_EN TEXT COLLATE NOCASE, deleted BOOLEAN);
INSERT INTO tIsolamentos (tipo_isolamento, tipo_isolamento_EN, deleted) VALUES
('Poliuretano - 40 kg/m3', 'Polyurethane - 40 kg/m3', 0),
('Poliestireno - 24 kg/m3', 'Polystyrene - 24 kg/m3', 0),
('Cortiça - 112 kg/m3', 'Cork - 112 kg/m3', 0),
('Sem Isolamento', 'No Insulation', 0);

CREATE TABLE tTipoConstrucao (tipoconstrucao TEXT COLLATE NOCASE, tipoconstrucao_EN TEXT COLLATE NOCASE, deleted BOOLEAN);
INSERT INTO tTipoConstrucao (tipoconstrucao, tipoconstrucao_EN, deleted) VALUES
('Painel com Chão não Isolado', 'Floor Panel not insulated', 0),
('Painel com Chão Isolado', 'Floor Panel insulated', 0);

CREATE TABLE tServico (servico TEXT COLLATE NOCASE, servico_EN TEXT COLLATE NOCASE, deleted BOOLEAN);
INSERT INTO tServico (servico, servico_EN, deleted) VALUES
('Fraco', 'Weak', 0),
('Normal', 'Normal', 0),
('Forte', 'Strong', 0),
('Muito Forte', 'Very Strong', 0);

CREATE TABLE tTipoTunel (tipotunel TEXT COLLATE NOCASE, tipotunel_EN TEXT COLLATE NOCASE, deleted BOOLEAN);
INSERT INTO tTipoTunel (tipotunel, tipotunel_EN, deleted) VALUES
('Contínuo', 'Continuous', 0),
('Não Contínuo', 'Not Continuous', 0);

CREATE TABLE tSeleccao (seleccao TEXT COLLATE NOCASE, deleted BOOLEAN);
INSERT INTO tSeleccao (seleccao, deleted) VALUES
('DTm', 0),
('DT1', 0);

-- "Lenght" (sic): CalCam4 compares the orientation with this spelling.
CREATE TABLE tOrientacao (orientacao TEXT COLLATE NOCASE, orientacao_EN TEXT COLLATE NOCASE, deleted BOOLEAN);
INSERT INTO tOrientacao (orientacao, orientacao_EN, deleted) VALUES
('Comprimento', 'Lenght', 0),
('Largura', 'Width', 0);

CREATE TABLE tDescongelacao (descongelacao TEXT COLLATE NOCASE, descongelacao_EN TEXT COLLATE NOCASE, deleted BOOLEAN);
INSERT INTO tDescongelacao (descongelacao, descongelacao_EN, deleted) VALUES
('Circulação de Ar', 'Air Circulation', 0),
('Água', 'Water', 0),
('Eléctrica', 'Electrical', 0),
('Gás Quente', 'Hot Gas', 0);

-- Load density (kg/m3): the name is the number as text, valor the same number.
CREATE TABLE tDensidadeCarga (densidade_carga TEXT COLLATE NOCASE, valor DOUBLE, deleted BOOLEAN);
INSERT INTO tDensidadeCarga (densidade_carga, valor, deleted) VALUES
('100', 100, 0),
('150', 150, 0),
('200', 200, 0),
('250', 250, 0),
('300', 300, 0),
('350', 350, 0),
('400', 400, 0),
('450', 450, 0),
('500', 500, 0),
('550', 550, 0),
('600', 600, 0);

CREATE TABLE tDTm (dtm INTEGER);
INSERT INTO tDTm (dtm) VALUES
(4),
(5),
(6),
(7),
(8),
(9),
(10);

CREATE TABLE tDTK (dtm INTEGER);
INSERT INTO tDTK (dtm) VALUES
(6),
(7),
(8),
(9),
(10),
(11),
(12);

-- Outside air condition at the door (the labels CalCam.KRAAR knows); temp_max is its
-- temperature: the list offers the conditions at or above the interior temperature.
CREATE TABLE tTempArAbertPortas (temperatura_humidade TEXT COLLATE NOCASE, temp_max DOUBLE, deleted BOOLEAN);
INSERT INTO tTempArAbertPortas (temperatura_humidade, temp_max, deleted) VALUES
('5°C/80%HR', 5, 0),
('5°C/75%HR', 5, 0),
('10°C/70%HR', 10, 0),
('13°C/70%HR', 13, 0),
('15°C/65%HR', 15, 0),
('18°C/65%HR', 18, 0),
('20°C/60%HR', 20, 0),
('23°C/60%HR', 23, 0),
('25°C/60%HR', 25, 0),
('28°C/60%HR', 28, 0),
('30°C/60%HR', 30, 0),
('33°C/60%HR', 33, 0),
('35°C/60%HR', 35, 0),
('38°C/60%HR', 38, 0),
('40°C/60%HR', 40, 0);

-- calor_especifico: specific heat of the packaging material (kcal/kg.°C).
CREATE TABLE tEmbalagens (embalagem TEXT COLLATE NOCASE, embalagem_EN TEXT COLLATE NOCASE, calor_especifico DOUBLE, deleted BOOLEAN);
INSERT INTO tEmbalagens (embalagem, embalagem_EN, calor_especifico, deleted) VALUES
('Cartão', 'Cardboard', 0.32, 0),
('Madeira', 'Wood', 0.57, 0),
('Plástico (polietileno)', 'Plastic (polyethylene)', 0.55, 0),
('Poliestireno expandido', 'Expanded polystyrene', 0.31, 0),
('Papel', 'Paper', 0.32, 0),
('Alumínio', 'Aluminium', 0.21, 0),
('Folha-de-flandres', 'Tinplate', 0.11, 0),
('Vidro', 'Glass', 0.20, 0);

-- R1 benchmark of CalCam4 (W of thermal balance per m3 of interior volume, by volume in m3):
-- select_graph for fresh storage rooms (CF, 0 °C), select_graph20 for frozen storage (-20 °C).
CREATE TABLE select_graph (volume DOUBLE, Wm3 DOUBLE);
INSERT INTO select_graph (volume, Wm3) VALUES
(4, 159.8),
(5, 147.3),
(6, 137.8),
(7, 130.3),
(8, 124.1),
(9, 118.8),
(10, 114.4),
(15, 98.6),
(20, 88.8),
(25, 81.8),
(30, 76.6),
(35, 72.4),
(40, 68.9),
(45, 66.0),
(50, 63.6),
(55, 61.4),
(60, 59.5),
(65, 57.7),
(70, 56.2),
(75, 54.8),
(80, 53.5),
(85, 52.4),
(90, 51.3),
(95, 50.3),
(100, 49.3),
(150, 42.6),
(200, 38.3),
(250, 35.3),
(300, 33.0),
(350, 31.2),
(400, 29.8),
(450, 28.5),
(500, 27.4),
(550, 26.5),
(600, 25.7),
(650, 24.9);

CREATE TABLE select_graph20 (volume DOUBLE, Wm3 DOUBLE);
INSERT INTO select_graph20 (volume, Wm3) VALUES
(4, 173.6),
(5, 159.9),
(6, 149.4),
(7, 141.2),
(8, 134.4),
(9, 128.6),
(10, 123.7),
(15, 106.5),
(20, 95.7),
(25, 88.1),
(30, 82.4),
(35, 77.8),
(40, 74.1),
(45, 70.9),
(50, 68.2),
(55, 65.8),
(60, 63.8),
(65, 61.9),
(70, 60.2),
(75, 58.7),
(80, 57.3),
(85, 56.0),
(90, 54.9),
(95, 53.8),
(100, 52.8),
(150, 45.4),
(200, 40.8),
(250, 37.6),
(300, 35.1),
(350, 33.2),
(400, 31.6),
(450, 30.2),
(500, 29.1),
(550, 28.1),
(600, 27.2),
(650, 26.4);
