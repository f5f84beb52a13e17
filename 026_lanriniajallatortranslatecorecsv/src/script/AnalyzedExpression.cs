/*
 * Turns one mapping expression into the source text of a static C# method that takes an object[]
 * of arguments and returns a string. The constructor first runs analyzeString, which rewrites each
 * parameter reference such as @3 into args[3].ToString() and copies every other character
 * unchanged. It then runs createMethodStr, which wraps the result in one of two method templates
 * and names the method meth_ followed by the id. The finished text is read through
 * CompileMethodStr and the method name through Mehtod, to be compiled elsewhere. The argument
 * positions seen along the way are collected in arguments.
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace lanrinia.jallator.translate.core.csv2csv.script
{
    /// <summary>
    /// 入力マッピング式
    /// </summary>
    internal class AnalyzedExpression
    {
        private const string baseMethStr = "public static string {0}(object[] args){{return ({1}).ToString();}}";
        /// <summary>
        /// Used for purely numeric literal expressions; the "0.0###..." format gives 2.5 as "2.5",
        /// 3 as "3.0" and 0.25 as "0.25".
        /// </summary>
        private const string baseMethStr2 = "public static string {0}(object[] args){{return ({1}).ToString(\"0.0##############\");}}";

        /// <summary>
        /// 入力式文字列
        /// </summary>
        private string originalLogicExpression;

        /// <summary>
        /// 変換後メソッド文字列
        /// </summary>
        private string compileLogicExpression;

        /// <summary>
        /// 引数の配列位置
        /// </summary>
        private List<string> arguments;

        /// <summary>
        /// ID
        /// </summary>
        private int id;


        /// <summary>
        /// メソッド名
        /// </summary>
        private string methodName;

        /// <summary>
        /// コンストラクタ
        /// </summary>
        /// <param name="id"></param>
        /// <param name="paramChar"></param>
        /// <param name="expression"></param>
        public AnalyzedExpression(int id, Char paramChar, string expression)
        {
            arguments = new List<string>();
            compileLogicExpression = "";
            this.id = id;
            loadExpression(paramChar, expression);
        }

        /// <summary>
        /// ID
        /// </summary>
        public int ID
        {
            get { return id; }
        }

        /// <summary>
        /// 変換後メソッド
        /// </summary>
        public string CompileMethodStr
        {
            get { return compileLogicExpression; }
        }

        /// <summary>
        /// 入力マッピングの生の文字列
        /// </summary>
        public string OriginalExpression
        {
            get { return originalLogicExpression; }
        }

        /// <summary>
        /// この式を実行するメソッド名
        /// </summary>
        public string Mehtod
        {
            get { return methodName; }
        }

        private void loadExpression(Char p_ParamChar, string p_Expression)
        {
            analyzeString(p_ParamChar, p_Expression);
            createMethodStr();
        }

        #region "文字列分解"
        /// <summary>
        /// 数式分解
        /// </summary>
        /// <param name="paramChar">引数を表す文字</param>
        /// <param name="expression">分解する文字列</param>
        private void analyzeString(Char paramChar, string expression)
        {
            // Fields are reset so the body is rebuilt from scratch. A null expression leaves the
            // body empty, but CheckExpression then dereferences it and throws
            // NullReferenceException.
            this.originalLogicExpression = expression;
            this.compileLogicExpression = "";
            this.arguments = new List<string>();
            if (expression == null) return;

            Stack<Char> stack = null;

            // Trace for "@1+@2" with @ as the marker: @ opens a stack, 1 is pushed, and + flushes
            // it as args[1].ToString() and is then copied. The next @ opens a new stack, 2 is
            // pushed, and the final flush gives args[1].ToString()+args[2].ToString().
            for (int i = 0; i < expression.Length; i++)
            {
                Char nextChar = expression.Substring(i, 1).ToCharArray()[0];
                if ((nextChar == '0') ||
                    (nextChar == '1') ||
                    (nextChar == '2') ||
                    (nextChar == '3') ||
                    (nextChar == '4') ||
                    (nextChar == '5') ||
                    (nextChar == '6') ||
                    (nextChar == '7') ||
                    (nextChar == '8') ||
                    (nextChar == '9'))
                { 
                    // Digits that follow a marker form the parameter index; digits anywhere else
                    // are copied as literal text.
                    if (stack != null)//数値
                    {
                        stack.Push(nextChar);
                    }
                    else
                    {
                        this.compileLogicExpression += nextChar.ToString();
                    }
                }
                else
                {
                    // Any non-digit ends a pending parameter before it is handled, so a marker
                    // takes only the digits directly after it.
                    appendNewParam(ref stack);
                    if (nextChar == paramChar)
                    {
                        // With two markers in a row, the first is flushed with no digits and reads
                        // args[0]: "@@1" becomes args[0].ToString()args[1].ToString().
                        stack = new Stack<char>();
                    }
                    else if (stack != null)
                    {
                        stack.Push(nextChar);
                    }
                    else
                    {
                        this.compileLogicExpression += nextChar.ToString();
                    }
                }
            }
            // Flushes a parameter that runs to the end of the string.
            appendNewParam(ref stack);
        }

        /// <summary>
        /// 実際に実行するためのメソッドを作成する
        /// </summary>
        private void createMethodStr()
        {
            // Names depend only on the id, so two expressions with the same id would put two
            // identical method signatures into one class.
            methodName = "meth_" + ID.ToString();
            int type = CheckExpression(OriginalExpression);

            // Type 1 and type 3 share the plain ToString template; only purely numeric text gets
            // the formatted one.
            if (type == 1)
            {
                compileLogicExpression = string.Format(baseMethStr, methodName, compileLogicExpression);
            }
            else if (type == 2)
            {
                compileLogicExpression = string.Format(baseMethStr2, methodName, compileLogicExpression);
            }
            else
            {
                compileLogicExpression = string.Format(baseMethStr, methodName, compileLogicExpression);
            }
        }

        /// <summary>
        /// 入力マッピングをチェックする
        /// </summary>
        /// <param name="OriginalExpression">入力マッピングの文字列</param>
        /// <returns>引数＝1，数字＝2，文字列＝3</returns>
        private int CheckExpression(string OriginalExpression)
        {
            // The test is for a literal @, whatever marker was passed in. An empty string makes
            // Substring throw ArgumentOutOfRangeException.
            if (OriginalExpression.Substring(0, 1) == "@")
            {
                return 1;
            }

            try{
                // Parsing follows the current culture, and only a FormatException is treated as
                // non-numeric.
                double.Parse(OriginalExpression);
                return 2;
            }catch (FormatException){
                return 3;
            }
        }

        /// <summary>
        /// 配列に配列値を追加します。
        /// </summary>
        /// <param name="p_Argument"></param>
        private void AddArguments(string p_Argument)
        {
            // Keeps each position once, in first-seen order: "@1+@1+@0" gives 1 then 0.
            if (arguments.Contains(p_Argument)) return;
            arguments.Add(p_Argument);
        }

        /// <summary>
        /// 文字列変換スタックを新しいパラム用にセットする
        /// </summary>
        /// <param name="p_curStack"></param>
        private void appendNewParam(ref Stack<Char> p_curStack)
        {
            if (p_curStack != null)
            {
                string newPram = getStringOf(p_curStack);
                AddArguments(getParam(newPram));
                this.compileLogicExpression += "args[" + getParam(newPram) + "].ToString()";
                // Cleared through ref so that the scan knows no parameter is pending.
                p_curStack = null;
            }
        }

        /// <summary>
        /// newParamの値字格納されている圧配列の値を取得する
        /// </summary>
        /// <param name="newPram"></param>
        /// <returns></returns>
        private static string getParam(string newPram)
        {
            return (newPram == "") ? "0" : newPram;
        }

        /// <summary>
        /// スタックから文字列を作る
        /// </summary>
        /// <param name="p_stack"></param>
        /// <returns></returns>
        private static string getStringOf(Stack<Char> p_stack)
        {
            string returnStr = "";
            while (p_stack.Count > 0)
            {
                // Pops come out in reverse order, and prepending restores the original order, so
                // pushes of 1 then 2 give "12".
                returnStr = p_stack.Pop().ToString() + returnStr;
            }
            return returnStr;
        }
        #endregion
    }
}
