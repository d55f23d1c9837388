Imports IdealSoftControls
'<Log_Codigo>
'<Vers_Codigo>
'<Classificacao>Notação Codigo: [A-Z][LABDW]-[00000][OBJNOME][VERSAO].[SUBVERSAO] - Legenda: Classificação do Código [B]-Busca [D]-Desenvolvimento, Conjunto_de_Codigos: [000] , Codigo: [000] , Nome da Classe [OBJ][NOME...] , Versao [V.0] , Desenvolvedor[Dev.0]</Classificacao>
'<Cod_Classificacao>B-000000BuscaSimplesTemplatesV1.0.0</Cod_Classificacao> 
'</Vers_Codigo>
'<Detalhes_Classificacao>
'<Super>999990-VISUAL</Super>
'<Master>000000-Busca Simples</Master>
'<Familia>002000-BuscaSimplesTemplateV1.0.0</Familia>
'</Detalhes_Classificacao>
'<Especificação>
'<Id_Solicitacao_Gerencia></Id_Solicitacao_Gerencia>
'<Id_Melhoria_Gerencia></Id_Melhoria_Gerencia>
'<Tag_Programador></Tag_Programador>
'<Tag_Testador></Tag_Testador>
'<Area_de_Codificação>S9_Recursos.Ajuda_Estoque_Busca_Simples_Templates</Area_de_Codificação>
'<Nome_Função>Tela de ajuda da busca simples templates</Nome_Função>
'<Diretorio>Buscas_Templates/Telas de Ajuda</Diretorio>
'<Nome_Modulo_ou_Documento>Ajuda_Estoque_Busca_Simples_Templates.xaml.vb</Nome_Modulo_ou_Documento>
'<Homologação></Homologação>
'<Problema_que_originou></Problema_que_originou>
'<Ambiente_Teste></Ambiente_Teste>
'</Especificação>
'<DataHora_de_Criacao>24/01/2017 - 10:55</DataHora_de_Criacao>
'<Ultima_Alteracao>
'<ChangLog>
'</ChangLog>
'<DataHora></DataHora>
'</Ultima_Alteracao>
'</Vers_Codigo>
'</Log_Codigo>
Public Class Ajuda_Estoque_Busca_Simples_Templates

End Class
