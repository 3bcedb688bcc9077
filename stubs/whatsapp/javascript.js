// Stand-in for the WhatsApp Web library (WPP) that WhatsAppManager injects into WhatsApp Web
// (javascript.js, read from the working directory). WhatsApp Web can't be reached here, so this
// file provides only the WPP calls the code makes and does their work on this page:
// - WPP.chat.sendTextMessage(chatId, text, options) and
//   WPP.chat.sendFileMessage(chatId, dataUrl, fileName, options) record each message
//   (chat id, text or file name, MIME type, size in bytes, caption) instead of sending it;
// - WPP.chat.list() returns the chats known here: those messages were sent to.
// The records are kept in this origin's localStorage under "WPP.sent" (in memory where the page
// has no localStorage), so a test reads them back with ExecuteScript("return WPP.sent()").
(function () {
    var key = 'WPP.sent';
    var memory = [];

    function sent() {
        try {
            return JSON.parse(localStorage.getItem(key) || '[]');
        } catch (e) {
            return memory.slice();
        }
    }

    function record(message) {
        var all = sent();
        all.push(message);
        try {
            localStorage.setItem(key, JSON.stringify(all));
        } catch (e) {
            memory = all;
        }
        return message;
    }

    // A chat id is "<number>@c.us" for a person or "<number>-<number>@g.us" for a group.
    function wid(chatId) {
        var m = /^([0-9]+(?:-[0-9]+)?)@(c\.us|g\.us)$/.exec(String(chatId));
        if (!m) throw new Error('Invalid chat id: ' + chatId);
        return { server: m[2], user: m[1], _serialized: m[0] };
    }

    function chats() {
        var seen = {};
        var list = [];
        sent().forEach(function (message) {
            if (!seen[message.chatId]) {
                seen[message.chatId] = true;
                list.push({ id: wid(message.chatId) });
            }
        });
        return list;
    }

    function openChat(chatId, options) {
        var id = wid(chatId);
        var known = chats().some(function (c) { return c.id._serialized === id._serialized; });
        if (!known && !(options && options.createChat)) throw new Error('Chat not found: ' + chatId);
        return id._serialized;
    }

    window.WPP = {
        chat: {
            sendTextMessage: async function (chatId, content, options) {
                var to = openChat(chatId, options);
                return record({ type: 'chat', chatId: to, text: String(content) });
            },
            sendFileMessage: async function (chatId, content, fileName, options) {
                var m = /^data:([^;,]*)(;base64)?,(.*)$/.exec(String(content));
                if (!m) throw new Error('The file must be a data URL');
                var bytes = m[2] ? atob(m[3]) : decodeURIComponent(m[3]);
                var to = openChat(chatId, options);
                return record({
                    type: m[1] === 'application/pdf' ? 'document' : 'image',
                    chatId: to,
                    fileName: String(fileName),
                    mimetype: m[1],
                    size: bytes.length,
                    caption: (options && options.caption) || ''
                });
            },
            list: async function () {
                return chats();
            }
        },
        sent: sent
    };
})();
