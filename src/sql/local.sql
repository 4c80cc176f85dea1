-- Restaurant's local database (queromais): tables the order manager reads and writes there.

CREATE TABLE IF NOT EXISTS empresa (
  proxima_comanda INT NOT NULL DEFAULT 1
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS produto (
  id_produto VARCHAR(7) NOT NULL DEFAULT '',
  um VARCHAR(3) NOT NULL DEFAULT 'UN',
  porta_saida VARCHAR(4) NOT NULL DEFAULT '',
  id_familia VARCHAR(6) NOT NULL DEFAULT '',
  KEY (id_produto)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS delivery (
  id_comanda VARCHAR(9) NOT NULL DEFAULT '',
  chave_unica VARCHAR(50) NOT NULL DEFAULT '',
  telefone VARCHAR(20) NOT NULL DEFAULT '',
  nome_cliente VARCHAR(100) NOT NULL DEFAULT '',
  valor DECIMAL(10,2) NOT NULL DEFAULT 0,
  valor_taxa DECIMAL(10,2) NOT NULL DEFAULT 0,
  troco_para DECIMAL(10,2) NOT NULL DEFAULT 0,
  pago VARCHAR(3) NOT NULL DEFAULT 'Nao',
  id_usuario_atendente VARCHAR(20) NOT NULL DEFAULT '',
  id_usuario_motoboy VARCHAR(20) NOT NULL DEFAULT '',
  horario_pedido TIME NULL,
  horario_entrega VARCHAR(8) NOT NULL DEFAULT '',
  status_acompanhamento VARCHAR(20) NOT NULL DEFAULT '',
  status_pago_motoboy VARCHAR(3) NOT NULL DEFAULT 'Nao',
  status_retirada VARCHAR(1) NOT NULL DEFAULT '',
  id_entrega VARCHAR(20) NOT NULL DEFAULT '',
  maquina_cartao VARCHAR(30) NOT NULL DEFAULT '',
  observacao VARCHAR(500) NOT NULL DEFAULT '',
  id_fornecedor VARCHAR(20) NOT NULL DEFAULT '',
  razao_social VARCHAR(100) NOT NULL DEFAULT '',
  forma_pgto VARCHAR(30) NOT NULL DEFAULT '',
  txt_endereco_retira VARCHAR(150) NOT NULL DEFAULT '',
  txt_bairro_retira VARCHAR(80) NOT NULL DEFAULT '',
  cmb_bairro_retira VARCHAR(80) NOT NULL DEFAULT '',
  txt_taxa_retira DECIMAL(10,2) NOT NULL DEFAULT 0,
  KEY (id_comanda)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS comanda_b_temp (
  id_comanda VARCHAR(9) NOT NULL DEFAULT '',
  id_referencia VARCHAR(20) NOT NULL DEFAULT '',
  id_usuario VARCHAR(20) NOT NULL DEFAULT '',
  id_produto VARCHAR(7) NOT NULL DEFAULT '',
  descricao_produto VARCHAR(150) NOT NULL DEFAULT '',
  codigo_barras VARCHAR(20) NOT NULL DEFAULT '',
  um VARCHAR(3) NOT NULL DEFAULT '',
  id_familia VARCHAR(6) NOT NULL DEFAULT '',
  quantidade DECIMAL(10,2) NOT NULL DEFAULT 0,
  valor_unitario DECIMAL(10,2) NOT NULL DEFAULT 0,
  valor_total DECIMAL(10,2) NOT NULL DEFAULT 0,
  observacao VARCHAR(255) NOT NULL DEFAULT '',
  data_emissao DATE NULL,
  horario_lcto TIME NULL,
  pago VARCHAR(3) NOT NULL DEFAULT 'Nao',
  impresso VARCHAR(3) NOT NULL DEFAULT 'Nao',
  baixa_estoque VARCHAR(3) NOT NULL DEFAULT 'Nao',
  id_caixa VARCHAR(10) NOT NULL DEFAULT '',
  porta_saida VARCHAR(4) NOT NULL DEFAULT '',
  pedido_app VARCHAR(1) NOT NULL DEFAULT '',
  id_mesa VARCHAR(10) NOT NULL DEFAULT '',
  cliente_retira VARCHAR(3) NOT NULL DEFAULT 'Nao',
  turno VARCHAR(10) NOT NULL DEFAULT '',
  imp_compl VARCHAR(3) NOT NULL DEFAULT '',
  status_compl VARCHAR(3) NOT NULL DEFAULT 'Nao',
  id_fornecedor VARCHAR(20) NOT NULL DEFAULT '',
  razao_social VARCHAR(100) NOT NULL DEFAULT '',
  taxa_servico VARCHAR(3) NOT NULL DEFAULT 'Nao',
  viagem VARCHAR(3) NOT NULL DEFAULT 'Nao',
  KEY (id_comanda)
) DEFAULT CHARSET=utf8mb4;
