-- Contas a pagar do exemplo, no mês corrente e nos meses ao lado; Pago = 1 é conta paga.
DROP TABLE IF EXISTS Contas;
CREATE TABLE Contas ([Data Vencimento] TEXT, Descricao TEXT, Valor REAL, Pago INTEGER);
INSERT INTO Contas VALUES
    (date('now', 'start of month', '-1 month', '+4 days'), 'Aluguel', 1500.00, 1),
    (date('now', 'start of month', '-1 month', '+9 days'), 'Luz', 230.45, 0),
    (date('now', 'start of month', '-1 month', '+19 days'), 'Fornecedor', 3890.10, 0),
    (date('now', 'start of month', '+2 days'), 'Telefone', 129.90, 0),
    (date('now', 'start of month', '+4 days'), 'Aluguel', 1500.00, 0),
    (date('now', 'start of month', '+4 days'), 'Condomínio', 480.00, 0),
    (date('now', 'start of month', '+9 days'), 'Luz', 215.30, 1),
    (date('now', 'start of month', '+14 days'), 'Fornecedor', 2750.00, 0),
    (date('now', 'start of month', '+21 days'), 'Água', 98.70, 0),
    (date('now', 'start of month', '+27 days'), 'Impostos', 1320.55, 0),
    (date('now', 'start of month', '+1 month', '+4 days'), 'Aluguel', 1500.00, 0),
    (date('now', 'start of month', '+1 month', '+11 days'), 'Seguro', 640.00, 0),
    (date('now', 'start of month', '+1 month', '+17 days'), 'Fornecedor', 1980.25, 0);
