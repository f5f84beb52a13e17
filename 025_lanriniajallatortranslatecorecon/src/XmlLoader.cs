/*
 * Reads configuration values out of XML nodes and enforces the rules of each ParameterDefinition,
 * turning failures into ConfigException with the node path from GetPath in the message. GetNode
 * and GetNodeList refuse missing or empty matches. GetNodeValue substitutes the default for an
 * optional missing value, checks character class, length and decimal places, and can convert the
 * text to a defined enum member.
 */
using System;
using System.Xml;

namespace lanrinia.jallator.translate.core.config
{
    /// <summary>
    /// 設定XMLからノードとその値を読み込むクラスです。
    /// </summary>
    class XmlLoader
    {
        /// <summary>
        /// 構成要件で指定されたノードのパスを返します。
        /// </summary>
        /// <param name="node">ノード</param>
        /// <returns>ノードのパス</returns>
        public static string GetPath(XmlNode node)
        {
            string path = string.Empty;
            // Walks up while the ancestors are elements, prepending each name, so it stops at the
            // document node; for <table> inside root <a>, the result is '/a/table'. A starting
            // node that is not an element, such as an attribute, yields an empty string.
            for (XmlNode curNode = node; curNode.NodeType == XmlNodeType.Element; curNode = curNode.ParentNode)
            {
                path = "/" + curNode.Name + path;
            }
            return path;
        }

        /// <summary>
        /// 構成要件で指定されたノードを返します。
        /// </summary>
        /// <param name="node">親ノード</param>
        /// <param name="xpath">ノードのXPath</param>
        /// <returns>指定したノード</returns>
        /// <exception cref="ConfigException">指定したパスにノードが見つからなかった。</exception>
        public static XmlNode GetNode(XmlNode node, string xpath)
        {
            XmlNode n = node.SelectSingleNode(xpath);
            if (n == null)
            {
                throw new ConfigException(string.Format("{0}がありません。", GetPath(node) + "/" + xpath));
            }
            return n;
        }

        /// <summary>
        /// 構成要件で指定されたノードを返します。
        /// </summary>
        /// <param name="node">親ノード</param>
        /// <param name="xpath">ノードのXPath</param>
        /// <returns>指定したノード</returns>
        /// <exception cref="ConfigException">指定したパスにノードが見つからなかった。</exception>
        public static XmlNodeList GetNodeList(XmlNode node, string xpath)
        {
            XmlNodeList nList = node.SelectNodes(xpath);
            // An empty match counts as missing, so callers can rely on getting at least one node.
            if (nList == null || nList.Count == 0)
            {
                throw new ConfigException(string.Format("{0}がありません。", GetPath(node) + "/" + xpath));
            }
            return nList;
        }

        /// <summary>
        /// 指定したノードの値を返します。
        /// </summary>
        /// <param name="node">親ノード</param>
        /// <param name="xpath">ノードのXPath</param>
        /// <param name="paramDef">パラメータ定義</param>
        /// <returns>指定したノードの値</returns>
        /// <exception cref="ConfigException">必須なのにノードが無かった場合</exception>
        public static string GetNodeValue(XmlNode node, string xpath, ParameterDefinition paramDef)
        {
            // With no enum type, the typed overload returns either the text or the default, and
            // ToString turns that into a string.
            return GetNodeValue(node, xpath, paramDef, null).ToString();
        }

        /// <summary>
        /// 指定したノードの値を返します。
        /// </summary>
        /// <param name="node">親ノード</param>
        /// <param name="xpath">ノードのXPath</param>
        /// <param name="paramDef">パラメータ定義</param>
        /// <param name="type">enumの型（enum値でないときはnull）</param>
        /// <returns>指定したノードの値</returns>
        /// <exception cref="ConfigException">必須なのにノードが無かった場合</exception>
        /// <exception cref="ConfigException">読み込んだ値がenumに定義されていない場合</exception>
        public static object GetNodeValue(XmlNode node, string xpath, ParameterDefinition paramDef, Type type)
        {
            XmlNode n = node.SelectSingleNode(xpath);
            // A node that exists but has empty text is treated the same as an absent one.
            if (n == null || n.InnerText == string.Empty)
            {
                if (paramDef.RequiredFlag)
                {
                    throw new ConfigException(string.Format("{0}を設定してください。", GetPath(node) + "/" + xpath));
                }
                else
                {
                    // The default is returned without any of the checks below and without enum
                    // conversion.
                    return paramDef.DefaultValue;
                }
            }

            string nValue = n.InnerText;

            // 入力チェック
            int varint;
            // Only 指定なし and 数字 are handled here; any other WordTypeCode falls through the switch
            // unchecked.
            switch (paramDef.WordTypeCode)
            {
                case core.config.@enum.WordTypeCode.指定なし:
                    break;
                case core.config.@enum.WordTypeCode.数字:
                    // int.TryParse accepts a sign and surrounding whitespace, so '-12' passes as
                    // digits.
                    if (!int.TryParse(nValue, out varint))
                    {
                        throw new ConfigException(string.Format("{0}は半角数字で設定してください。", GetPath(node) + "/" + xpath));
                    }
                    break;
            }

            // Lengths are counted in characters through string.Length, not in encoded bytes, and
            // -1 disables each bound; with MaxByteLength 3, '1234' is rejected.
            if (paramDef.MaxByteLength > -1 && nValue.Length > paramDef.MaxByteLength)
            {
                throw new ConfigException(string.Format("{0}は{1}バイト以下で設定してください。", GetPath(node) + "/" + xpath, paramDef.MaxByteLength));
            }

            if (paramDef.MinByteLength > -1 && nValue.Length < paramDef.MinByteLength)
            {
                throw new ConfigException(string.Format("{0}は{1}バイト以上で設定してください。", GetPath(node) + "/" + xpath, paramDef.MinByteLength));
            }

            if (paramDef.DecimalLength > -1)
            {
                // The comma acts as the decimal separator: with DecimalLength 2, '12,5' passes,
                // '12,345' fails on fraction length, and '1,2,3' is rejected as not a number.
                string[] values = nValue.Split(",".ToCharArray());
                if (values.Length > 1)
                {
                    if (values.Length >= 3)
                    {
                        throw new ConfigException(string.Format("{0}は数値で設定してください。", GetPath(node) + "/" + xpath));
                    }
                    else
                    {
                        if (values[1].Length > paramDef.DecimalLength)
                        {
                            throw new ConfigException(string.Format("{0}の小数点は{1}桁以下で設定してください。", GetPath(node) + "/" + xpath, paramDef.DecimalLength));
                        }
                    }
                }
            }

            // enumの値が定義されているかチェックする。
            if (type == null)
            {
                return nValue;
            }
            else
            {
                // int.Parse runs before the defined-value check, so non-integer text throws
                // FormatException here rather than ConfigException.
                if (!Enum.IsDefined(type, int.Parse(nValue)))
                {
                    throw new ConfigException(string.Format("{0}に定義されていない値が設定されています。", GetPath(node) + "/" + xpath));
                }
                else
                {
                    // Enum.Parse returns the value boxed as the requested enum type, and callers
                    // cast it back to that type.
                    return Enum.Parse(type,nValue);
                }
            }
        }
    }
}
