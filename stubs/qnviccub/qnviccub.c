/*
 * Stand-in for qnviccub.dll, the SDK of the USB phone-line box (its QNV_* API), for Mono on Linux.
 * Built as libqnviccub.so; Mono loads it for DllImport("qnviccub.dll").
 *
 * The box has CHANNELS lines. Instead of a telephone line it plays a call script, a text file named
 * by the environment variable QNV_SCRIPT, read when the device is opened and played on its own
 * thread. Each line is one step ('#' starts a comment):
 *
 *   sleep MS            wait MS milliseconds
 *   ring CH             the line rings: event 3
 *   cid CH NUMBER       caller number received: event 4, data = NUMBER
 *   played CH           the tip file the program started with QNV_PlayFile has finished: event 7
 *                       (nothing happens if no playback is running on CH)
 *   speak CH FILE.wav   the caller speaks: the WAV's samples go into the recording running on CH
 *                       (lost if none runs); any PCM WAV, converted to 8 kHz 16-bit mono
 *   hangup CH           the caller hangs up: event 17
 *
 * Events go to the callback registered with QNV_Event(ch, 32, userData, callback, 0, 0), which is
 * called as callback(ch, userData, type, handle, result, param, data[600], dataEx[32]). Before each
 * event the script waits up to 10 s for CH's callback to be registered.
 * QNV_RecordFile writes the recording, when stopped, as an 8 kHz 16-bit mono PCM WAV whatever
 * format is asked for (the program reads it as PCM). File names are Windows paths: backslashes
 * become slashes and a drive letter is dropped, as MONO_IOMAP does on the managed side.
 * Each step is traced on stderr.
 */
#include <pthread.h>
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>
#include <errno.h>

#define CHANNELS 4
#define DATA_SIZE 600
#define DATAEX_SIZE 32

#define QNV_DEVINFO_GETCHANNELS 7
#define QNV_CTRL_DOHOOK 2
#define QNV_EVENT_REGCBFUNC 32
#define QNV_PLAY_FILE_START 1
#define QNV_RECORD_FILE_START 1
#define QNV_RECORD_FILE_STOP 9

#define EV_RING 3
#define EV_CALLID 4
#define EV_PLAYFILEEND 7
#define EV_REMOTEHANG 17

typedef int (*event_cb)(short ch, unsigned int userData, int type, int handle, int result,
                        int param, char *data, char *dataEx);

struct channel {
    event_cb cb;
    unsigned int user;
    int off_hook;             /* answered: QNV_SetDevCtrl(ch, 2, 1) */
    int play_handle;          /* running playback, 0 if none */
    int rec_handle;           /* running recording, 0 if none */
    char rec_path[4096];
    short *rec;               /* recorded 8 kHz samples */
    size_t rec_len, rec_cap;
};

static struct channel chans[CHANNELS];
static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;
static pthread_cond_t wake = PTHREAD_COND_INITIALIZER;
static pthread_t script_thread;
static int opened, closing, has_thread, next_handle = 1;
static char *script;

static void trace(const char *fmt, ...)
{
    va_list ap;
    va_start(ap, fmt);
    fprintf(stderr, "qnviccub: ");
    vfprintf(stderr, fmt, ap);
    fprintf(stderr, "\n");
    va_end(ap);
}

static int valid(int ch) { return ch >= 0 && ch < CHANNELS; }

static void unix_path(const char *in, char *out, size_t size)
{
    size_t i = 0;
    if (in[0] && in[1] == ':')
        in += 2;
    for (; *in && i + 1 < size; in++)
        out[i++] = *in == '\\' ? '/' : *in;
    out[i] = 0;
}

static unsigned rd16(const unsigned char *p) { return p[0] | p[1] << 8; }
static unsigned rd32(const unsigned char *p) { return rd16(p) | (unsigned)rd16(p + 2) << 16; }

static unsigned char *read_file(const char *path, long *size)
{
    FILE *f = fopen(path, "rb");
    unsigned char *buf;
    if (!f)
        return NULL;
    fseek(f, 0, SEEK_END);
    *size = ftell(f);
    fseek(f, 0, SEEK_SET);
    buf = malloc(*size + 1);
    if (fread(buf, 1, *size, f) != (size_t)*size) {
        free(buf);
        buf = NULL;
    }
    fclose(f);
    return buf;
}

/* Reads a PCM WAV (8 or 16 bit, any rate and channel count) as 8 kHz 16-bit mono samples. */
static short *read_wav_8k(const char *path, size_t *count)
{
    long size, pos = 12;
    unsigned char *buf = read_file(path, &size), *data = NULL;
    unsigned fmt = 0, nch = 0, rate = 0, bits = 0, data_len = 0;
    short *out;
    size_t frames, n, i;
    if (!buf || size < 12 || memcmp(buf, "RIFF", 4) || memcmp(buf + 8, "WAVE", 4)) {
        free(buf);
        return NULL;
    }
    while (pos + 8 <= size) {
        unsigned len = rd32(buf + pos + 4);
        if (!memcmp(buf + pos, "fmt ", 4) && len >= 16) {
            fmt = rd16(buf + pos + 8);
            nch = rd16(buf + pos + 10);
            rate = rd32(buf + pos + 12);
            bits = rd16(buf + pos + 22);
        } else if (!memcmp(buf + pos, "data", 4)) {
            data = buf + pos + 8;
            data_len = len > size - pos - 8 ? size - pos - 8 : len;
        }
        pos += 8 + len + (len & 1);
    }
    if (!data || fmt != 1 || !nch || !rate || (bits != 8 && bits != 16)) {
        free(buf);
        return NULL;
    }
    frames = data_len / (nch * bits / 8);
    n = (size_t)((double)frames * 8000 / rate);
    out = malloc((n ? n : 1) * sizeof(short));
    /* Down to 8 kHz by averaging the source frames each output sample spans (a plain low-pass
       against aliasing), up to 8 kHz by linear interpolation. */
    for (i = 0; i < n; i++) {
        double t = (double)i * rate / 8000, sum = 0;
        size_t first = (size_t)t, last = rate > 8000 ? (size_t)((double)(i + 1) * rate / 8000) : first + 2, f;
        for (f = first; f < last; f++) {
            size_t fk = f < frames ? f : frames - 1;
            double v = 0, w = rate > 8000 ? 1 : (f == first ? 1 - (t - first) : t - first);
            unsigned c;
            for (c = 0; c < nch; c++) {
                const unsigned char *s = data + (fk * nch + c) * (bits / 8);
                v += bits == 16 ? (short)rd16(s) : (s[0] - 128) * 256;
            }
            sum += w * v / nch;
        }
        out[i] = (short)(rate > 8000 ? sum / (last - first) : sum);
    }
    free(buf);
    *count = n;
    return out;
}

static int write_wav(const char *path, const short *s, size_t n)
{
    unsigned char h[44];
    unsigned data_len = n * 2;
    FILE *f = fopen(path, "wb");
    size_t i;
    if (!f)
        return 0;
    memcpy(h, "RIFF", 4);
    memcpy(h + 8, "WAVEfmt ", 8);
    memcpy(h + 36, "data", 4);
#define W16(o, v) (h[o] = (v) & 255, h[o + 1] = ((v) >> 8) & 255)
#define W32(o, v) (W16(o, (v) & 0xffff), W16(o + 2, (unsigned)(v) >> 16))
    W32(4, 36 + data_len);
    W32(16, 16);
    W16(20, 1);       /* PCM */
    W16(22, 1);       /* mono */
    W32(24, 8000);
    W32(28, 16000);   /* bytes per second */
    W16(32, 2);       /* block align */
    W16(34, 16);
    W32(40, data_len);
    fwrite(h, 1, 44, f);
    for (i = 0; i < n; i++) {
        unsigned char b[2] = { s[i] & 255, (s[i] >> 8) & 255 };
        fwrite(b, 1, 2, f);
    }
    return fclose(f) == 0;
}

/* Waits MS milliseconds or until the device closes; the lock is held. Returns 0 when closing. */
static int wait_ms(long ms)
{
    struct timespec until;
    clock_gettime(CLOCK_REALTIME, &until);
    until.tv_sec += ms / 1000;
    until.tv_nsec += (ms % 1000) * 1000000L;
    if (until.tv_nsec >= 1000000000L) {
        until.tv_sec++;
        until.tv_nsec -= 1000000000L;
    }
    while (!closing)
        if (pthread_cond_timedwait(&wake, &lock, &until) == ETIMEDOUT)
            break;
    return !closing;
}

/* Sends one event; the lock is held and released during the callback. */
static void send_event(int ch, int type, int handle, const char *text)
{
    char data[DATA_SIZE + 1] = { 0 }, dataEx[DATAEX_SIZE] = { 0 };
    struct timespec start;
    event_cb cb;
    unsigned int user;
    clock_gettime(CLOCK_REALTIME, &start);
    while (!chans[ch].cb && !closing) {
        struct timespec now;
        clock_gettime(CLOCK_REALTIME, &now);
        if (now.tv_sec - start.tv_sec >= 10)
            break;
        wait_ms(50);
    }
    if (closing)
        return;
    if (!chans[ch].cb) {
        trace("ch%d: event %d lost, no callback registered", ch, type);
        return;
    }
    if (text)
        strncpy(data, text, DATA_SIZE - 1);
    cb = chans[ch].cb;
    user = chans[ch].user;
    trace("ch%d: event %d %s", ch, type, text ? text : "");
    pthread_mutex_unlock(&lock);
    cb((short)ch, user, type, handle, 0, 0, data, dataEx);
    pthread_mutex_lock(&lock);
}

static void speak(int ch, const char *file)
{
    struct channel *c = &chans[ch];
    size_t n;
    short *s = read_wav_8k(file, &n);
    if (!s) {
        trace("ch%d: cannot read speech %s", ch, file);
        return;
    }
    if (!c->rec_handle) {
        trace("ch%d: no recording running, %s lost", ch, file);
    } else {
        if (c->rec_len + n > c->rec_cap) {
            c->rec_cap = c->rec_len + n;
            c->rec = realloc(c->rec, c->rec_cap * sizeof(short));
        }
        memcpy(c->rec + c->rec_len, s, n * sizeof(short));
        c->rec_len += n;
        trace("ch%d: %zu samples of %s recorded", ch, n, file);
    }
    free(s);
}

static void *run_script(void *arg)
{
    char *line = script, *next;
    (void)arg;
    pthread_mutex_lock(&lock);
    for (; line && *line && !closing; line = next) {
        char cmd[32], text[4096] = "";
        int ch = -1, handle;
        next = strchr(line, '\n');
        if (next)
            *next++ = 0;
        if (strchr(line, '#'))
            *strchr(line, '#') = 0;
        if (sscanf(line, "%31s %d %4095[^\r\n]", cmd, &ch, text) < 1)
            continue;
        if (!strcmp(cmd, "sleep")) {
            wait_ms(ch);
            continue;
        }
        if (!valid(ch)) {
            trace("bad script line: %s", line);
            continue;
        }
        if (!strcmp(cmd, "ring")) {
            send_event(ch, EV_RING, 0, NULL);
        } else if (!strcmp(cmd, "cid")) {
            send_event(ch, EV_CALLID, 0, text);
        } else if (!strcmp(cmd, "played")) {
            handle = chans[ch].play_handle;
            chans[ch].play_handle = 0;
            if (handle)
                send_event(ch, EV_PLAYFILEEND, handle, NULL);
            else
                trace("ch%d: no playback running", ch);
        } else if (!strcmp(cmd, "speak")) {
            speak(ch, text);
        } else if (!strcmp(cmd, "hangup")) {
            chans[ch].play_handle = 0;
            send_event(ch, EV_REMOTEHANG, 0, NULL);
        } else {
            trace("bad script line: %s", line);
        }
    }
    trace("script done");
    pthread_mutex_unlock(&lock);
    return NULL;
}

int QNV_OpenDevice(int devType, int value, const char *pValue)
{
    const char *path = getenv("QNV_SCRIPT");
    long size;
    (void)devType; (void)value; (void)pValue;
    pthread_mutex_lock(&lock);
    if (opened) {
        pthread_mutex_unlock(&lock);
        return 1;
    }
    memset(chans, 0, sizeof chans);
    closing = 0;
    if (path && *path) {
        script = (char *)read_file(path, &size);
        if (!script) {
            trace("cannot read QNV_SCRIPT %s", path);
            pthread_mutex_unlock(&lock);
            return 0;
        }
        script[size] = 0;
        has_thread = pthread_create(&script_thread, NULL, run_script, NULL) == 0;
    }
    opened = 1;
    trace("device opened, %d channels, script %s", CHANNELS, path ? path : "(none)");
    pthread_mutex_unlock(&lock);
    return 1;
}

int QNV_CloseDevice(int devType, int value)
{
    int ch;
    (void)devType; (void)value;
    pthread_mutex_lock(&lock);
    if (!opened) {
        pthread_mutex_unlock(&lock);
        return 0;
    }
    closing = 1;
    pthread_cond_broadcast(&wake);
    pthread_mutex_unlock(&lock);
    if (has_thread)
        pthread_join(script_thread, NULL);
    pthread_mutex_lock(&lock);
    has_thread = 0;
    for (ch = 0; ch < CHANNELS; ch++)
        free(chans[ch].rec);
    memset(chans, 0, sizeof chans);
    free(script);
    script = NULL;
    opened = 0;
    trace("device closed");
    pthread_mutex_unlock(&lock);
    return 1;
}

int QNV_DevInfo(short ch, int type)
{
    if (!opened || (ch != -1 && !valid(ch)))
        return 0;
    return type == QNV_DEVINFO_GETCHANNELS ? CHANNELS : 0;
}

int QNV_SetDevCtrl(short ch, int ctrl, int value)
{
    if (!opened || !valid(ch))
        return 0;
    if (ctrl != QNV_CTRL_DOHOOK)    /* the other controls play no part in a scripted call */
        return 1;
    pthread_mutex_lock(&lock);
    chans[ch].off_hook = value;
    pthread_mutex_unlock(&lock);
    trace("ch%d: %s", ch, value ? "off hook (answered)" : "on hook");
    return 1;
}

/* The line's parameters play no part in a scripted call: accepted, not kept. */
int QNV_SetParam(short ch, int param, int value)
{
    (void)param; (void)value;
    return opened && valid(ch);
}

int QNV_Event(short ch, int type, int value, void *inValue, void *outValue, int bufSize)
{
    (void)outValue; (void)bufSize;
    if (!opened || !valid(ch) || type != QNV_EVENT_REGCBFUNC)
        return 0;
    pthread_mutex_lock(&lock);
    chans[ch].cb = (event_cb)inValue;
    chans[ch].user = (unsigned int)value;
    pthread_cond_broadcast(&wake);
    pthread_mutex_unlock(&lock);
    return 1;
}

/* Start (type 1) plays FILE on an answered line and returns its handle, -1 on failure; any other
   type on a running playback's handle is accepted and returns 1. */
int QNV_PlayFile(short ch, int type, int value, int valueEx, const char *file)
{
    char path[4096];
    FILE *f;
    int ret = -1;
    (void)valueEx;
    if (!opened || !valid(ch))
        return -1;
    pthread_mutex_lock(&lock);
    if (type == QNV_PLAY_FILE_START) {
        unix_path(file ? file : "", path, sizeof path);
        f = fopen(path, "rb");
        if (!chans[ch].off_hook) {
            trace("ch%d: play %s refused, line not answered", ch, path);
        } else if (!f) {
            trace("ch%d: play %s failed, no such file", ch, path);
        } else {
            ret = chans[ch].play_handle = next_handle++;
            trace("ch%d: playing %s", ch, path);
        }
        if (f)
            fclose(f);
    } else if (value && value == chans[ch].play_handle) {
        ret = 1;
    }
    pthread_mutex_unlock(&lock);
    return ret;
}

/* Start (type 1) begins recording on an answered line into FILE and returns its handle, 0 on
   failure; stop (type 9) with that handle writes FILE and returns 1. */
int QNV_RecordFile(short ch, int type, int value, int valueEx, const char *file)
{
    struct channel *c;
    FILE *f;
    int ret = 0;
    (void)valueEx;
    if (!opened || !valid(ch))
        return 0;
    pthread_mutex_lock(&lock);
    c = &chans[ch];
    if (type == QNV_RECORD_FILE_START) {
        unix_path(file ? file : "", c->rec_path, sizeof c->rec_path);
        f = fopen(c->rec_path, "wb");
        if (!c->off_hook || !f) {
            trace("ch%d: record %s failed", ch, c->rec_path);
        } else {
            ret = c->rec_handle = next_handle++;
            c->rec_len = 0;
            trace("ch%d: recording into %s", ch, c->rec_path);
        }
        if (f)
            fclose(f);
    } else if (type == QNV_RECORD_FILE_STOP && value && value == c->rec_handle) {
        ret = write_wav(c->rec_path, c->rec, c->rec_len);
        c->rec_handle = 0;
        trace("ch%d: recording stopped, %zu samples written to %s", ch, c->rec_len, c->rec_path);
    }
    pthread_mutex_unlock(&lock);
    return ret;
}
