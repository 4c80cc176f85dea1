-- Stand-in install's first data: one restaurant, the online empresa row and the local empresa row.

INSERT INTO app_db.restaurante (
  id_restaurante, nome_fantasia_restaurante, endereco_restaurante, bairro_restaurante,
  cidade_restaurante, telefone_restaurante, cnpj_restaurante, chave_pix, senha_restaurante,
  bloqueio_restaurante, status_restaurante, qtde_vias_welriza,
  abre_1_dom, fecha_1_dom, abre_2_dom, fecha_2_dom,
  abre_1_seg, fecha_1_seg, abre_2_seg, fecha_2_seg,
  abre_1_ter, fecha_1_ter, abre_2_ter, fecha_2_ter,
  abre_1_qua, fecha_1_qua, abre_2_qua, fecha_2_qua,
  abre_1_qui, fecha_1_qui, abre_2_qui, fecha_2_qui,
  abre_1_sex, fecha_1_sex, abre_2_sex, fecha_2_sex,
  abre_1_sab, fecha_1_sab, abre_2_sab, fecha_2_sab)
SELECT '000001', 'Restaurante Exemplo', 'Rua Exemplo, 100', 'Centro',
  'Cidade Exemplo', '(00) 0000-0000', '00.000.000/0001-00', '', 'welriza',
  '1', '0', 1,
  '08:00:00', '14:00:00', '18:00:00', '23:00:00',
  '08:00:00', '14:00:00', '18:00:00', '23:00:00',
  '08:00:00', '14:00:00', '18:00:00', '23:00:00',
  '08:00:00', '14:00:00', '18:00:00', '23:00:00',
  '08:00:00', '14:00:00', '18:00:00', '23:00:00',
  '08:00:00', '14:00:00', '18:00:00', '23:00:00',
  '08:00:00', '14:00:00', '18:00:00', '23:00:00'
FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM app_db.restaurante WHERE id_restaurante = '000001');

INSERT INTO app_db.empresa (versao_gestor, valor_mensagem)
SELECT 1, 0.10 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM app_db.empresa);

INSERT INTO queromais.empresa (proxima_comanda)
SELECT 1 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM queromais.empresa);
