-- Example rows for the README's example, loaded after schema.sql: two accounts, a few cheques,
-- and write access to the cheque report for the example's user "demo".
INSERT INTO banco VALUES ('01', 'Banco del Sur'), ('02', 'Banco Andino');
INSERT INTO banco_cuenta (codigo_banco, cuenta_banco, moneda) VALUES
    ('01', '191-0001', 'PEN'),
    ('02', '300-0002', 'USD');
INSERT INTO cheque (secuencia, codigo_banco, cuenta_banco, numero_cheque, beneficiario, importe, codigo_estado,
                               fecha_emision, fecha_firma, fecha_entrega, fecha_cobro) VALUES
    ('000001', '01', '191-0001', '000101', 'Transportes Lima', 1500.00, '28', now() - interval '20 days', now() - interval '19 days', now() - interval '18 days', now() - interval '10 days'),
    ('000002', '01', '191-0001', '000102', 'Papelera Norte', 320.50, '23', now() - interval '5 days', now() - interval '4 days', now() - interval '3 days', NULL),
    ('000003', '01', '191-0001', '000103', 'Servicios Generales', 2100.00, '04', now(), NULL, NULL, NULL),
    ('000004', '02', '300-0002', '500201', 'Importadora Pacífico', 850.00, '27', now() - interval '2 days', now() - interval '1 day', NULL, NULL);
INSERT INTO usuario_acceso VALUES ('demo', 1, 2);
