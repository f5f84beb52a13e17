namespace OBDATEC.GV.C10140
{
	/// <summary>
	/// JANコード項目（商品修正の JAN オプションのチェックが取り込む名前空間の型）
	/// </summary>
	/// <remarks>呼び出し側が使うメンバはない</remarks>
	public static class clsC10140JANCodeField
	{
	}
}
