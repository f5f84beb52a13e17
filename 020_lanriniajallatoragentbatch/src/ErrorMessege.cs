/*
 * Provides fixed message texts for batch result codes, keyed by a direction prefix (Send_ or
 * Receive_) joined to a B-code. The static constructor fills the table once, and DoJudge reads the
 * Receive_B000 entry when a receive input file is missing.
 */
namespace lanrinia.jallator.agent.batch
{
    using System.Collections;

    public static class ErrorMessege
    {
        /// <summary>
        /// Values are stored as object, so readers cast them to string; Hashtable.Add throws on a
        /// duplicate key, so each code can be registered only once.
        /// </summary>
        public static Hashtable hs_;

        static ErrorMessege()
        {
            hs_ = new Hashtable();

            // 送信時
            hs_.Add("Send_B000", "送信データなし");
            hs_.Add("Send_B001", "");
            hs_.Add("Send_B110", "PUT失敗（例外）");
            hs_.Add("Send_B120", "PUT失敗（SOAP例外）");
            hs_.Add("Send_B130", "PUT失敗（その他エラー）");
            hs_.Add("Send_B170", "送信データエラー");
            hs_.Add("Send_B190", "プログラム異常終了");

            // 受信時
            hs_.Add("Receive_B000", "受信データなし");
            hs_.Add("Receive_B001", "");
            hs_.Add("Receive_B110", "GET失敗（例外）");
            hs_.Add("Receive_B120", "GET失敗（SOAP例外）");
            hs_.Add("Receive_B130", "GET失敗（その他エラー）");
            hs_.Add("Receive_B140", "CONFIRM失敗（例外）");
            hs_.Add("Receive_B150", "CONFIRM失敗（SOAP例外）");
            hs_.Add("Receive_B160", "CONFIRM失敗（その他エラー）");
            hs_.Add("Receive_B180", "受信入力チェックエラー");
            hs_.Add("Receive_B190", "プログラム異常終了");
            hs_.Add("Receive_B210", "到達確認OK");
            hs_.Add("Receive_B240", "到達確認時 CONFIRM失敗（例外）");
            hs_.Add("Receive_B250", "到達確認時 CONFIRM失敗（SOAP例外）");
        }
    }
}
