'<Log_Codigo>
'<Vers_Codigo> 
'<Classificacao>Notação Codigo: [A-Z][LABDW]-[0000][OBJNOME][VERSAO] - Legenda: Inicial Classificação do Código: [Classificão][ALL] , Codigo do Programa: [000] , Nome da Classe: [OBJ][NOME...] , Versão: [1.0]</Classificacao> 
'<Cod_Classificacao>CLA-CLASSEXXXe1.0</Cod_Classificacao>
'</Vers_Codigo>
'<Especificação>
'<Homologação></Homologação>
'<Problema_que_originou></Problema_que_originou>
'<Ambiente_Teste></Ambiente_Teste>
'</Especificação>
'</Log_Codigo>
Public Class Busca_Sem_Resultados

End Class
