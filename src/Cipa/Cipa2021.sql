CREATE TABLE Candidatos (Codigo INTEGER PRIMARY KEY, nome TEXT, votos INTEGER);
INSERT INTO Candidatos (Codigo, nome, votos) VALUES
    (1, 'Aldo Lima', 0),
    (2, 'Beatriz Prado', 0),
    (3, 'Caio Nunes', 0),
    (4, 'Diana Costa', 0),
    (5, 'Eduardo Ramos', 0),
    (6, 'Fernanda Souza', 0),
    (7, 'Gabriela Reis', 0),
    (8, 'Helena Dias', 0),
    (9, 'Igor Freitas', 0);
