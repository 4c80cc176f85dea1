-- Online ordering database (app_db / evrevo_evrevo): tables read and written by the order manager.

CREATE TABLE IF NOT EXISTS restaurante (
  id_restaurante VARCHAR(10) NOT NULL,
  nome_fantasia_restaurante VARCHAR(100) NOT NULL DEFAULT '',
  endereco_restaurante VARCHAR(150) NOT NULL DEFAULT '',
  bairro_restaurante VARCHAR(80) NOT NULL DEFAULT '',
  cidade_restaurante VARCHAR(80) NOT NULL DEFAULT '',
  telefone_restaurante VARCHAR(20) NOT NULL DEFAULT '',
  cnpj_restaurante VARCHAR(20) NOT NULL DEFAULT '',
  chave_pix VARCHAR(100) NOT NULL DEFAULT '',
  senha_restaurante VARCHAR(50) NOT NULL DEFAULT 'welriza',
  bloqueio_restaurante VARCHAR(1) NOT NULL DEFAULT '1',
  status_restaurante VARCHAR(1) NOT NULL DEFAULT '0',
  qtde_vias_welriza INT NOT NULL DEFAULT 0,
  abre_1_dom TIME NOT NULL DEFAULT '00:00:00',
  fecha_1_dom TIME NOT NULL DEFAULT '00:00:00',
  abre_2_dom TIME NOT NULL DEFAULT '00:00:00',
  fecha_2_dom TIME NOT NULL DEFAULT '00:00:00',
  abre_1_seg TIME NOT NULL DEFAULT '00:00:00',
  fecha_1_seg TIME NOT NULL DEFAULT '00:00:00',
  abre_2_seg TIME NOT NULL DEFAULT '00:00:00',
  fecha_2_seg TIME NOT NULL DEFAULT '00:00:00',
  abre_1_ter TIME NOT NULL DEFAULT '00:00:00',
  fecha_1_ter TIME NOT NULL DEFAULT '00:00:00',
  abre_2_ter TIME NOT NULL DEFAULT '00:00:00',
  fecha_2_ter TIME NOT NULL DEFAULT '00:00:00',
  abre_1_qua TIME NOT NULL DEFAULT '00:00:00',
  fecha_1_qua TIME NOT NULL DEFAULT '00:00:00',
  abre_2_qua TIME NOT NULL DEFAULT '00:00:00',
  fecha_2_qua TIME NOT NULL DEFAULT '00:00:00',
  abre_1_qui TIME NOT NULL DEFAULT '00:00:00',
  fecha_1_qui TIME NOT NULL DEFAULT '00:00:00',
  abre_2_qui TIME NOT NULL DEFAULT '00:00:00',
  fecha_2_qui TIME NOT NULL DEFAULT '00:00:00',
  abre_1_sex TIME NOT NULL DEFAULT '00:00:00',
  fecha_1_sex TIME NOT NULL DEFAULT '00:00:00',
  abre_2_sex TIME NOT NULL DEFAULT '00:00:00',
  fecha_2_sex TIME NOT NULL DEFAULT '00:00:00',
  abre_1_sab TIME NOT NULL DEFAULT '00:00:00',
  fecha_1_sab TIME NOT NULL DEFAULT '00:00:00',
  abre_2_sab TIME NOT NULL DEFAULT '00:00:00',
  fecha_2_sab TIME NOT NULL DEFAULT '00:00:00',
  PRIMARY KEY (id_restaurante)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS empresa (
  versao_gestor INT NOT NULL DEFAULT 1,
  valor_mensagem DECIMAL(10,2) NOT NULL DEFAULT 0
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS delivery_a (
  chave_unica VARCHAR(50) NOT NULL,
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  id_cliente VARCHAR(20) NOT NULL DEFAULT '',
  nome_cliente VARCHAR(100) NOT NULL DEFAULT '',
  telefone_cliente VARCHAR(20) NOT NULL DEFAULT '',
  endereco_cliente VARCHAR(150) NOT NULL DEFAULT '',
  numero_cliente VARCHAR(20) NOT NULL DEFAULT '',
  complemento_cliente VARCHAR(100) NOT NULL DEFAULT '',
  bairro_cliente VARCHAR(80) NOT NULL DEFAULT '',
  cidade_cliente VARCHAR(80) NOT NULL DEFAULT '',
  data_emissao DATE NULL,
  horario_pedido TIME NULL,
  horario_aceite_recusa DATETIME NULL,
  horario_despacho DATETIME NULL,
  horario_retira VARCHAR(8) NOT NULL DEFAULT '',
  cliente_retira VARCHAR(1) NOT NULL DEFAULT 'N',
  observacao VARCHAR(500) NOT NULL DEFAULT '',
  emitir_cupom VARCHAR(1) NOT NULL DEFAULT '0',
  cpf_cupom VARCHAR(20) NOT NULL DEFAULT '',
  status_pagamento VARCHAR(1) NOT NULL DEFAULT '0',
  descricao_tp_cartao VARCHAR(30) NOT NULL DEFAULT '',
  subtotal_pedido DECIMAL(10,2) NOT NULL DEFAULT 0,
  valor_taxa_entrega DECIMAL(10,2) NOT NULL DEFAULT 0,
  total_pedido DECIMAL(10,2) NOT NULL DEFAULT 0,
  troco_para DECIMAL(10,2) NOT NULL DEFAULT 0,
  credito_usado DECIMAL(10,2) NOT NULL DEFAULT 0,
  status_pedido VARCHAR(1) NOT NULL DEFAULT '0',
  pedido_baixado VARCHAR(3) NOT NULL DEFAULT 'Nao',
  origem_pedido VARCHAR(20) NOT NULL DEFAULT '',
  nota VARCHAR(1) NOT NULL DEFAULT '0',
  avaliacao VARCHAR(500) NOT NULL DEFAULT '',
  PRIMARY KEY (chave_unica),
  KEY (id_restaurante, status_pedido)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS delivery_b (
  chave_unica VARCHAR(50) NOT NULL DEFAULT '',
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  posicao VARCHAR(10) NOT NULL DEFAULT '',
  id_produto VARCHAR(7) NOT NULL DEFAULT '',
  nome_produto VARCHAR(150) NOT NULL DEFAULT '',
  quantidade INT NOT NULL DEFAULT 1,
  valor_total DECIMAL(10,2) NOT NULL DEFAULT 0,
  observacao_produto VARCHAR(255) NOT NULL DEFAULT '',
  data_emissao DATE NULL,
  KEY (chave_unica),
  KEY (id_restaurante, data_emissao)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS cliente (
  id_cliente VARCHAR(20) NOT NULL DEFAULT '',
  nome_cliente VARCHAR(100) NOT NULL DEFAULT '',
  telefone_cliente VARCHAR(20) NOT NULL DEFAULT '',
  email_cliente VARCHAR(150) NOT NULL DEFAULT '',
  cidade_cliente VARCHAR(80) NOT NULL DEFAULT '',
  token_push VARCHAR(255) NOT NULL DEFAULT '',
  meus_creditos DECIMAL(10,2) NOT NULL DEFAULT 0,
  credito_acumulado DECIMAL(10,2) NOT NULL DEFAULT 0,
  primeiro_pedido VARCHAR(3) NOT NULL DEFAULT 'Sim',
  KEY (telefone_cliente)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS obs_cliente (
  telefone_cliente VARCHAR(20) NOT NULL DEFAULT '',
  nome_cliente VARCHAR(100) NOT NULL DEFAULT '',
  observacao VARCHAR(500) NOT NULL DEFAULT '',
  KEY (telefone_cliente)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS favorito (
  id_cliente VARCHAR(20) NOT NULL DEFAULT '',
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  KEY (id_cliente, id_restaurante)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS produto (
  id_produto VARCHAR(7) NOT NULL DEFAULT '',
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  nome_produto VARCHAR(50) NOT NULL DEFAULT '',
  descricao_produto VARCHAR(1500) NOT NULL DEFAULT '',
  valor_produto DECIMAL(10,2) NOT NULL DEFAULT 0,
  valor_produto_link DECIMAL(10,2) NOT NULL DEFAULT 0,
  valor_promocao DECIMAL(10,2) NOT NULL DEFAULT 0,
  foto_produto VARCHAR(255) NOT NULL DEFAULT '',
  venda_pausada_produto VARCHAR(1) NOT NULL DEFAULT 'S',
  id_familia VARCHAR(6) NOT NULL DEFAULT '',
  maior_preco VARCHAR(3) NOT NULL DEFAULT 'Nao',
  fracionar_produto VARCHAR(3) NOT NULL DEFAULT 'Nao',
  produto_adicional VARCHAR(3) NOT NULL DEFAULT 'Nao',
  produto_com_adicional VARCHAR(3) NOT NULL DEFAULT 'Nao',
  quantidade_opcionais_gratis INT NOT NULL DEFAULT 0,
  tipo_adicional VARCHAR(20) NOT NULL DEFAULT '',
  tp_adic_gua VARCHAR(3) NOT NULL DEFAULT 'Nao',
  tp_adic_adi VARCHAR(3) NOT NULL DEFAULT 'Nao',
  tp_adic_pon VARCHAR(3) NOT NULL DEFAULT 'Nao',
  tp_adic_out VARCHAR(3) NOT NULL DEFAULT 'Nao',
  tp_adic_opc VARCHAR(3) NOT NULL DEFAULT 'Nao',
  tp_adic_mis VARCHAR(3) NOT NULL DEFAULT 'Nao',
  KEY (id_restaurante, id_produto)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS produto_adicional (
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  id_adicional VARCHAR(6) NOT NULL DEFAULT '',
  id_categoria VARCHAR(6) NOT NULL DEFAULT '',
  id_produto VARCHAR(7) NOT NULL DEFAULT '',
  descricao_adicional VARCHAR(150) NOT NULL DEFAULT '',
  valor_adicional DECIMAL(10,2) NOT NULL DEFAULT 0,
  venda_pausada VARCHAR(1) NOT NULL DEFAULT 'N',
  adicional_habilitado VARCHAR(1) NOT NULL DEFAULT '1',
  KEY (id_restaurante, id_adicional, id_categoria)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS familia (
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  id_familia VARCHAR(6) NOT NULL DEFAULT '',
  descricao_familia VARCHAR(30) NOT NULL DEFAULT '',
  aparecer_app VARCHAR(3) NOT NULL DEFAULT 'Sim',
  KEY (id_restaurante, id_familia)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS categoria_opcao (
  id_categoria VARCHAR(6) NOT NULL DEFAULT '',
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  descricao_categoria VARCHAR(30) NOT NULL DEFAULT '',
  KEY (id_restaurante, id_categoria)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS categoria_opcao_produto (
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  id_categoria VARCHAR(6) NOT NULL DEFAULT '',
  id_produto VARCHAR(7) NOT NULL DEFAULT '',
  gratuitos INT NOT NULL DEFAULT 0,
  KEY (id_restaurante, id_produto)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS tp_cartao (
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  descricao_tp_cartao VARCHAR(30) NOT NULL DEFAULT '',
  KEY (id_restaurante)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS promocao (
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  nome_restaurante VARCHAR(100) NOT NULL DEFAULT '',
  cidade VARCHAR(80) NOT NULL DEFAULT '',
  id_produto VARCHAR(7) NOT NULL DEFAULT '',
  nome_produto VARCHAR(50) NOT NULL DEFAULT '',
  data_solicitacao DATE NULL,
  data_validade DATE NULL,
  valor_original DECIMAL(10,2) NOT NULL DEFAULT 0,
  valor_promocao DECIMAL(10,2) NOT NULL DEFAULT 0,
  status VARCHAR(1) NOT NULL DEFAULT '0',
  aprovado VARCHAR(1) NOT NULL DEFAULT '0',
  KEY (id_restaurante)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS divulgacao (
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  nome_restaurante VARCHAR(100) NOT NULL DEFAULT '',
  data_solicitacao DATE NULL,
  data_agendada DATE NULL,
  mensagem VARCHAR(2000) NOT NULL DEFAULT '',
  tipo VARCHAR(1) NOT NULL DEFAULT '0',
  valor DECIMAL(10,2) NOT NULL DEFAULT 0,
  status VARCHAR(1) NOT NULL DEFAULT '0',
  aprovado VARCHAR(1) NOT NULL DEFAULT '0',
  KEY (id_restaurante)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS meus_pedidos (
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  telefone_cliente VARCHAR(20) NOT NULL DEFAULT '',
  nome_cliente VARCHAR(100) NOT NULL DEFAULT '',
  data_ultimo_pedido DATE NULL,
  valor_ultimo_pedido DECIMAL(10,2) NOT NULL DEFAULT 0,
  valor_total_pedido DECIMAL(10,2) NOT NULL DEFAULT 0,
  qtde_pedidos INT NOT NULL DEFAULT 0,
  KEY (id_restaurante, telefone_cliente)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS log (
  id_pedido VARCHAR(50) NOT NULL DEFAULT '',
  telefone_cliente VARCHAR(20) NOT NULL DEFAULT '',
  nome_cliente VARCHAR(100) NOT NULL DEFAULT '',
  acao VARCHAR(100) NOT NULL DEFAULT '',
  data VARCHAR(10) NOT NULL DEFAULT '',
  hora TIME NULL
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS log_comercio (
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  nome_restaurante VARCHAR(100) NOT NULL DEFAULT '',
  data DATE NULL,
  historico VARCHAR(255) NOT NULL DEFAULT ''
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS chamar_motoboy (
  id INT NOT NULL AUTO_INCREMENT,
  id_restaurante VARCHAR(10) NOT NULL DEFAULT '',
  chave_unica VARCHAR(50) NOT NULL DEFAULT '',
  endereco VARCHAR(255) NOT NULL DEFAULT '',
  valor_taxa_bruta DECIMAL(10,2) NOT NULL DEFAULT 0,
  valor_taxa_motoboy DECIMAL(10,2) NOT NULL DEFAULT 0,
  data DATE NULL,
  hora TIME NULL,
  PRIMARY KEY (id)
) DEFAULT CHARSET=utf8mb4;
