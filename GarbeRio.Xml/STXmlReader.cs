using System;
using System.Xml;
using System.Text.RegularExpressions;

namespace GarbeRio.Xml
{


	public class STXmlReader
	{
		private XmlDocument doc;
	

		public STXmlReader()
		{
		}

		/// <param name="p_xml">Caminho do XML ou string do XML.
		/// <param name="p_arquivo">true:p_xml é caminho do XML.
		public STXmlReader(string p_xml, bool p_arquivo)
		{
			try
			{
				setXml(p_xml,p_arquivo);				
			}
			catch(Exception ex)
			{
				throw new Exception(ex.Message,ex);
			}			
		}

		public void setXml(string p_xml, bool p_arquivo)
		{
			doc = new XmlDocument();
			// Without a resolver, external DTDs and entities are not fetched while loading.
			doc.XmlResolver = null;
			try
			{
				if(p_arquivo)
				{
					doc.Load(p_xml);
				}
				else
				{
					// The two entity replacements must run before the bare "&" replacement, or
					// "&lt;" would turn into "elt;". Every other "&" that starts no entity or
					// character reference becomes "e" before parsing.
					p_xml = p_xml.Replace("&lt;","@maior@");
					p_xml = p_xml.Replace("&gt;","@menor@");
					p_xml = Regex.Replace(p_xml, "&(?!(amp|quot|apos|#[0-9]+|#x[0-9a-fA-F]+);)", "e");
					
					doc.LoadXml(p_xml);
				}
			}
			catch(Exception ex)
			{
				throw new Exception("STXmlReader(): Erro na abertura do Xml " + p_xml + ".",ex);
			}			
		}

		/// <summary>
		/// Retorna o numero de tags com o nome passado.<summary>
		public int getCountTagPai(string p_tagPai)
		{
			XmlNodeList ns = null;
			// The -1 is never returned, because the method either returns Count or throws.
			int retorno = -1;

			try
			{
				ns = doc.GetElementsByTagName(p_tagPai);

				retorno = ns.Count;
			}
			catch(Exception ex)
			{				
				throw new Exception("getCountTagPai():Erro na contagem da tags " + p_tagPai + ".",ex);
			}

			return retorno;
		}

		/// <summary>
		/// Retorna a tag.<summary>
		private XmlNode getTag(string p_tagPai, string p_tag, int p_posicao)
		{
			XmlNodeList ns = null, nsP = null;		
			XmlNode n = null, retorno=null;

			try
			{
				//se for com tag pai.
				if(!"".Equals(p_tagPai))
				{
					ns = doc.GetElementsByTagName(p_tagPai);
					// A position past the end gives a null node, so the next line throws and the
					// error is wrapped below.
					n = ns.Item(p_posicao);
					nsP = n.ChildNodes;
					// Only direct children are searched, and the last child with a matching name
					// wins.
					foreach (XmlNode n1 in nsP) 
					{
						if(n1.Name.Equals(p_tag))
						{
							retorno = n1;
						}
					}
				}
				//Se for sem que o pai seja passado.
				else
				{
					ns = doc.GetElementsByTagName(p_tag);
					retorno = ns.Item(p_posicao);
				}
			}
			catch(Exception ex)
			{				
				throw new Exception("getTag():Erro na leitura das tags " + p_tagPai + "->" + p_tag + ".", ex);
			}

			ns = null;
			if(retorno==null)
			{
				throw new Exception("getTag():Tag não encontrada: " + p_tagPai + "->" + p_tag + ".");
			}

			return retorno;
		}

		public string getConteudoTag(string p_tagPai, string p_tag, int p_posicao, string p_default)
		{
			string retorno = getConteudoTag(p_tagPai, p_tag, p_posicao);
			if("".Equals(retorno))
			{
				retorno = p_default;
			}
			return retorno;
		}

		/// <summary>
		/// Retorna o conteúdo da tag.<summary>
		public string getConteudoTag(string p_tagPai, string p_tag, int p_posicao)
		{
			string retorno = "";
			
			try
			{
				// Placeholders are restored as the escaped text "&lt;"/"&gt;", not as angle
				// brackets, so callers get the entity text back.
				retorno = getTag(p_tagPai,p_tag,p_posicao).InnerText.Replace("@maior@", "&lt;").Replace("@menor@", "&gt;");
			}
			catch(Exception)
			{
				retorno = "";
			}			

			return retorno;
		}

		/// <summary>
		/// Retorna o atributo da tag. Indice começo em 0.
		/// Exp: <pai>
		///			<tag atri="" atr2="" atr3="">dfdf</tag>
		///	     </pai>
		/// getAtributoTag("pai","tag",0,1) retorna o atributo 2.
		/// atr2
		/// <summary>
		/// <param name="p_tagPai">Tag Pai.
		/// <param name="p_tag">Tag que o atributo pertence.
		/// <param name="p_posicao"> Posição da tag a ser pesquisda.
		/// <param name="p_atributoIndex"> Índice do atributo.
		/// <returns>Conteúdo do atributo.		
		/// <exception cref="Exception">Exceção de desenvolvimento.		
		public string getAtributoTag(string p_tagPai, string p_tag, int p_posicao, int p_atributoIndex)
		{
			string retorno = "";
			
			try
			{
				// Attributes are indexed from 0 in document order; an index out of range gives
				// null and the call throws.
				retorno = getTag(p_tagPai,p_tag,p_posicao).Attributes.Item(p_atributoIndex).InnerText;
			}
			catch(Exception ex)
			{
				throw new Exception("getConteudoTag():Erro na leitura das tags " + p_tagPai + "->" + p_tag + ".", ex);
			}			

			return retorno;
		}


		/// <summary>
		/// Retorna o subxml de tag determinada.<summary>
		public string getSubXml(string p_tag, int p_posicao)
		{
			string retorno=null;

			try
			{
				retorno = getTag("",p_tag,p_posicao).InnerXml;
			}
			catch(Exception ex)
			{				
				throw new Exception("getSubXml(): Erro na leitura da tag " + p_tag + ".", ex);
			}

			return retorno;
		}
		
	}
}
