/*
 * Stand-in for AlreLioDll.Dll, the program's native engine and renderer, which can't be had.
 * It exports each function the program calls, with the arguments its Declare lines give, keeps
 * the state the program reads back, and draws nothing into window handles.
 *
 * Licence: always the demo licence (1).
 * Positions: one division of a beat is DIV_PX pixels wide from x = 0; bars, beats and divisions
 * count from 1. A beat lasts 0.5 s at tempo 100 %.
 * Singer margin rows, ROW_PX high from y = 0: 0 back (up: 1), 1 help (move: 100, up: 101),
 * 2 pitch (move: 1), 3 vibrato (move: 2), 4 age (move: 3).
 * Tracks margin rows, ROW_PX high from y = 0: 0 beat edit (up: 1), 1 singer (up: 2).
 * Strings: a Declare Unicode ByRef String arrives as a pointer to a pointer to UTF-16 text, a
 * plain one (MarshalAs LPStr) as a pointer to a pointer to the caller's ANSI buffer; the length
 * of the text already in that buffer is its capacity.
 * The vendor's server is not reached: GetServerResponce answers with the text of the file that
 * ALRELIO_SERVER_REPLY names, and SendCurrentBeatToWeb says that the beat was not sent.
 */
#include <math.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define DIV_PX 8
#define ROW_PX 30
#define THEME_COUNT 4

static int theme_no, theme_hue, theme_color, theme_bright;
static int design_width, design_height;
static int playing, play_loop = 1, play_selected, scale_seconds, beats_per_bar = 4, beat_div = 4;
static float tempo = 100;
static int metronome_on, metronome_notes_on, metronome_mode, metronome_keys[6];
static int pointer_x, play_start_x, play_end_x;
static int16_t *wave;
static int wave_samples, wave_channels;

/* UTF-16 path to a UTF-8 one. */
static void path_from_utf16(const uint16_t *in, char *out, size_t size)
{
    size_t n = 0;
    for (; *in && n + 4 < size; in++) {
        unsigned c = *in;
        if (c >= 0xD800 && c < 0xDC00 && in[1] >= 0xDC00 && in[1] < 0xE000)
            c = 0x10000 + ((c - 0xD800) << 10) + (*++in - 0xDC00);
        if (c < 0x80) out[n++] = c;
        else if (c < 0x800) { out[n++] = 0xC0 | c >> 6; out[n++] = 0x80 | (c & 63); }
        else if (c < 0x10000) { out[n++] = 0xE0 | c >> 12; out[n++] = 0x80 | (c >> 6 & 63); out[n++] = 0x80 | (c & 63); }
        else { out[n++] = 0xF0 | c >> 18; out[n++] = 0x80 | (c >> 12 & 63); out[n++] = 0x80 | (c >> 6 & 63); out[n++] = 0x80 | (c & 63); }
    }
    out[n] = 0;
}

static void hue_to_bgra(double hue, double value, uint8_t *px)
{
    double h = fmod(hue, 360) / 60, f = h - floor(h);
    double rgb[6][3] = {{1, f, 0}, {1 - f, 1, 0}, {0, 1, f}, {0, 1 - f, 1}, {f, 0, 1}, {1, 0, 1 - f}};
    int i = (int)h % 6;
    px[0] = (uint8_t)(255 * value * rgb[i][2]);
    px[1] = (uint8_t)(255 * value * rgb[i][1]);
    px[2] = (uint8_t)(255 * value * rgb[i][0]);
    px[3] = 255;
}

int GetLicenseInfo(int *license_type) { *license_type = 1; return 1; }
int DllInitilize(void) { return 1; }
int SetDesignedClientSize(int width, int height) { design_width = width; design_height = height; return 1; }
int SingerWindowInitilize(void *track, void *margin, void *scale) { return 1; }
int TracksWindowInitilize(void *track, void *margin, void *status, void *window) { return 1; }
int BeatsEditWindowInitilize(void *track, void *margin) { return 1; }
int SingerWindowResize(void) { return 1; }
int TracksWindowResize(void) { return 1; }
int BeatsEditWindowResize(void) { return 1; }
int SingerWindowUnload(void) { return 1; }
int SingerTrackRepaint(void) { return 1; }

int SetThemeImageNumber(int no, int hue, int color, int bright)
{
    theme_no = no; theme_hue = hue; theme_color = color; theme_bright = bright;
    return 1;
}

int GetThemeImageNumber(int *no, int *count, int *hue, int *color, int *bright)
{
    *no = theme_no; *count = THEME_COUNT; *hue = theme_hue; *color = theme_color; *bright = theme_bright;
    return 1;
}

/* Param 0 or 1 sets, 2 asks, 3 toggles; the answer is 1 for on and 2 for off. */
static int switch_command(int *flag, int param)
{
    if (param == 0 || param == 1) *flag = param;
    else if (param == 3) *flag = !*flag;
    return *flag ? 1 : 2;
}

/* Param 0 asks, -1 steps down, -2 steps up, a positive value sets. */
static int count_command(int *count, int param)
{
    if (param == -1) (*count)--;
    else if (param == -2) (*count)++;
    else if (param > 0) *count = param;
    if (*count < 1) *count = 1;
    return *count;
}

int SingerIconCommands(int command, int param)
{
    switch (command) {
    case 1: playing = 1; return 1;
    case 2: playing = 0; return 1;
    case 3: return switch_command(&play_loop, param);
    case 4: return switch_command(&play_selected, param);
    case 5: return switch_command(&scale_seconds, param);
    case 6: return count_command(&beats_per_bar, param);
    case 7: return count_command(&beat_div, param);
    }
    return 0;
}

int SetTempo(float tempo_per) { tempo = tempo_per; return 1; }
int GetTempo(float *tempo_per) { *tempo_per = tempo; return 1; }
int SetMetronomeOn(int is_on) { metronome_on = is_on; return 1; }
int GetMetronomeOn(void) { return metronome_on; }
int SetMetronomeNotesOn(int is_on) { metronome_notes_on = is_on; return 1; }
int GetMetronomeNotesOn(void) { return metronome_notes_on; }
int SetMetronomePlayMode(int mode) { metronome_mode = mode; return 1; }

int SetMetronomeKeys(int f1, int f2, int b1, int b2, int n1, int n2)
{
    int keys[6] = {f1, f2, b1, b2, n1, n2};
    memcpy(metronome_keys, keys, sizeof keys);
    return 1;
}

/* Bar, beat and division of x, then bar and beat again and the seconds, as the readouts show them. */
static void position_of(int x, int *bar, int *beat, int *div, int *bar2, int *beat2, float *seconds)
{
    int divs = x < 0 ? 0 : x / DIV_PX;
    *div = divs % beat_div + 1;
    *beat = divs / beat_div % beats_per_bar + 1;
    *bar = divs / (beat_div * beats_per_bar) + 1;
    *bar2 = *bar;
    *beat2 = *beat;
    *seconds = (float)divs / beat_div * 0.5f * 100 / tempo;
}

int GetSingerTrackMousePosition(int *type, int *bar, int *beat, int *div, int *bar2, int *beat2, float *seconds)
{
    *type = scale_seconds;
    position_of(pointer_x, bar, beat, div, bar2, beat2, seconds);
    return 1;
}

int GetSingerPlayPosition(int *type, int *s_bar, int *s_beat, int *s_div, int *s_bar2, int *s_beat2, float *s_seconds,
                          int *e_bar, int *e_beat, int *e_div, int *e_bar2, int *e_beat2, float *e_seconds)
{
    *type = scale_seconds;
    position_of(play_start_x, s_bar, s_beat, s_div, s_bar2, s_beat2, s_seconds);
    position_of(play_end_x, e_bar, e_beat, e_div, e_bar2, e_beat2, e_seconds);
    return 1;
}

int SingerTracksMouseMove(int x, int y) { pointer_x = x; return 0; }
int SingerPlayMouseDown(int x, int y, int button) { play_start_x = x; return 0; }
int SingerPlayMouseUp(int x, int y, int button) { play_end_x = x; return 0; }

int SingerMarginMouseMove(int x, int y)
{
    static const int codes[] = {0, 100, 1, 2, 3};
    int row = y / ROW_PX;
    return row >= 0 && row < 5 ? codes[row] : 0;
}

int SingerMarginMouseUp(int x, int y, int button)
{
    int row = y / ROW_PX;
    return row == 0 ? 1 : row == 1 ? 101 : 0;
}

int MarginTracksMouseUp(int x, int y, int button)
{
    int row = y / ROW_PX;
    return row == 0 ? 1 : row == 1 ? 2 : 0;
}

int SingerTracksMouseDown(int x, int y, int button) { return 0; }
int SingerTracksMouseUp(int x, int y, int button) { return 0; }
int SingerTracksMouseScroll(int delta, int x, int y) { return 0; }
int SingerPlayMouseMove(int x, int y) { return 0; }
int SingerPlayMouseLeave(void) { return 0; }
int SingerMarginMouseDown(int x, int y, int button) { return 0; }
int SingerMarginMouseScroll(int delta, int x, int y) { return 0; }
int SingerMarginMouseLeave(void) { return 0; }
int SingerKeyboardKeyDown(int key) { return 0; }
int SingerBackButtonPressed(void) { return 0; }
int TracksDisplayMouseDown(int x, int y, int button) { return 0; }
int TracksDisplayMouseUp(int x, int y, int button) { return 0; }
int TracksDisplayMouseMove(int x, int y) { return 0; }
int TracksDisplayMouseScroll(int delta, int x, int y) { return 0; }
int MarginTracksMouseDown(int x, int y, int button) { return 0; }
int MarginTracksMouseMove(int x, int y) { return 0; }
int MarginTracksMouseScroll(int delta, int x, int y) { return 0; }
int SongBeatsMouseDown(int x, int y, int button) { return 0; }
int SongBeatsMouseMove(int x, int y) { return 0; }
int BeatEditMouseDown(int x, int y, int button) { return 0; }
int BeatEditMouseMove(int x, int y) { return 0; }

int NewProjectCreate(void) { return 1; }

int OpenProject(uint16_t **file_name)
{
    char path[4096];
    FILE *f;
    int ok;
    path_from_utf16(*file_name, path, sizeof path);
    f = fopen(path, "rb");
    if (!f) return 0;
    while (fgetc(f) != EOF);
    ok = !ferror(f);
    fclose(f);
    return ok;
}

int SaveProject(uint16_t **file_name)
{
    char path[4096];
    FILE *f;
    path_from_utf16(*file_name, path, sizeof path);
    f = fopen(path, "w");
    if (!f) return 0;
    fprintf(f, "Tempo %g\n", tempo);
    return fclose(f) == 0;
}

/* No singer output is made here, so nothing is saved. */
int SaveSingerTrackOutputWav(uint16_t **file_name, int track_mode) { return 0; }
int SaveSingerTrackOutputWavComplete(void) { return 1; }

int get_background_process_status(int *running, int *progress, int do_cancel)
{
    *running = 0;
    *progress = 100;
    return 1;
}

int CloseEncText(char **in, char **out, int *out_len)
{
    size_t capacity = strlen(*out), n = 0;
    const unsigned char *s = (const unsigned char *)*in;
    for (; *s && n + 2 <= capacity; s++, n += 2)
        sprintf(*out + n, "%02X", *s);
    (*out)[n] = 0;
    *out_len = (int)n;
    return 1;
}

static int hex_digit(char c)
{
    return c >= '0' && c <= '9' ? c - '0' : c >= 'A' && c <= 'F' ? c - 'A' + 10 : c >= 'a' && c <= 'f' ? c - 'a' + 10 : -1;
}

/* Decodes up to the first character that is not part of a hex pair. */
int OpenEncText(char **in, char **out, int *out_len)
{
    size_t capacity = strlen(*out), n = 0;
    const char *s = *in;
    for (; n < capacity && hex_digit(s[0]) >= 0 && hex_digit(s[1]) >= 0; s += 2)
        (*out)[n++] = (char)(hex_digit(s[0]) * 16 + hex_digit(s[1]));
    (*out)[n] = 0;
    *out_len = (int)n;
    return 1;
}

static void write_text(char *buffer, const char *text)
{
    size_t capacity = strlen(buffer), n = strlen(text);
    if (n > capacity) n = capacity;
    memcpy(buffer, text, n);
    buffer[n] = 0;
}

int SendCurrentBeatToWeb(char **ret_txt)
{
    write_text(*ret_txt, "No server is reachable: the beat was not sent.");
    return 0;
}

int GetServerResponce(char **send_data, int send_length, char **receive_data, int *receive_length)
{
    const char *reply = getenv("ALRELIO_SERVER_REPLY");
    size_t capacity = strlen(*receive_data), n = 0;
    FILE *f = reply ? fopen(reply, "rb") : NULL;
    if (f) {
        n = fread(*receive_data, 1, capacity, f);
        fclose(f);
    }
    (*receive_data)[n] = 0;
    *receive_length = (int)n;
    return n > 0;
}

int CreateColorPaletteAnglePic(uint8_t *bits, int width, int height, int indent)
{
    for (int y = 0; y < height; y++)
        for (int x = indent; x < width - indent; x++)
            hue_to_bgra(360.0 * (x - indent) / (width - 2 * indent), 1, bits + 4 * (y * width + x));
    return 1;
}

int CreateColorPalette(uint8_t *bits, int width, int height, int col_wd, int row_ht, int angle)
{
    int w = width - 2 * col_wd, h = height - 2 * row_ht;
    for (int y = 0; y < h; y++)
        for (int x = 0; x < w; x++)
            hue_to_bgra(angle * 360.0 / 256 + 360.0 * x / w, 1 - (double)y / h,
                        bits + 4 * ((y + row_ht) * width + x + col_wd));
    return 1;
}

static uint32_t read_u32(const uint8_t *p) { return p[0] | p[1] << 8 | p[2] << 16 | (uint32_t)p[3] << 24; }

int LoadWaveFileToSource2(uint16_t **file_name)
{
    char path[4096];
    uint8_t head[8], fmt[16];
    int have_fmt = 0;
    FILE *f;
    path_from_utf16(*file_name, path, sizeof path);
    free(wave);
    wave = NULL;
    wave_samples = 0;
    f = fopen(path, "rb");
    if (!f) return 0;
    if (fread(head, 1, 4, f) != 4 || memcmp(head, "RIFF", 4) || fseek(f, 8, SEEK_SET) || fread(head, 1, 4, f) != 4 || memcmp(head, "WAVE", 4)) {
        fclose(f);
        return 0;
    }
    while (fread(head, 1, 8, f) == 8) {
        uint32_t size = read_u32(head + 4);
        if (!memcmp(head, "fmt ", 4) && size >= 16 && fread(fmt, 1, 16, f) == 16) {
            have_fmt = fmt[0] == 1 && fmt[1] == 0 && (fmt[2] == 1 || fmt[2] == 2) && fmt[14] == 16;
            wave_channels = fmt[2];
            fseek(f, size - 16 + (size & 1), SEEK_CUR);
        } else if (!memcmp(head, "data", 4) && have_fmt) {
            wave = malloc(size ? size : 1);
            wave_samples = (int)(fread(wave, 1, size, f) / (2 * wave_channels));
            break;
        } else {
            fseek(f, size + (size & 1), SEEK_CUR);
        }
    }
    fclose(f);
    return wave_samples;
}

/* Dark background, then for each column the range of the samples it covers. */
int GetWaveFormProcessImage2(uint32_t *bits, int width, int height, int *start_samp_no, float zoom_val, int channel)
{
    int per_px = zoom_val > 0 ? (int)(1 / zoom_val + 0.5f) : 1;
    for (int i = 0; i < width * height; i++) bits[i] = 0xFF202020;
    if (!wave) return 0;
    if (channel >= wave_channels) channel = wave_channels - 1;
    for (int x = 0; x < width; x++) {
        int lo = 32767, hi = -32768;
        for (int s = *start_samp_no + x * per_px; s < *start_samp_no + (x + 1) * per_px && s < wave_samples; s++) {
            int v = wave[s * wave_channels + channel];
            if (v < lo) lo = v;
            if (v > hi) hi = v;
        }
        if (lo > hi) break;
        for (int y = (32767 - hi) * (height - 1) / 65535; y <= (32767 - lo) * (height - 1) / 65535; y++)
            bits[y * width + x] = 0xFF40E040;
    }
    return 1;
}

/* There is no audio device. */
int TestPlayWaveForm(void) { return 0; }
