// Stand-in for the Windows library VWSound.dll, built as libVWSound.so, where Mono's DllImport
// of "VWSound.dll" finds it. It holds only the three functions that Form1 calls, and hands the
// reading of a WAV, MP3 or WMA file's audio properties on to TagLib.
#include <cstdint>
#include <string>
#include <taglib/asffile.h>
#include <taglib/fileref.h>
#include <taglib/mpegfile.h>
#include <taglib/wavfile.h>

// Form1.VWFILEINFO
struct VWFILEINFO {
  int64_t TotalTime;
  int32_t BitsPerSec, SamplesPerSec, BitsPerSample, Channels, FormatTag, bVBR;
};

// An open sound: its file stays open until VWSoundClose.
struct VWSOUND {
  TagLib::FileRef file;
  VWFILEINFO info;
};

// Opens the file and reads its VWFILEINFO at once. Null where TagLib reads no audio properties,
// or where a WMA file's content is protected.
extern "C" VWSOUND *VWSoundOpen(const char16_t *filename, int64_t nstart, int64_t nend, void *hwnd) {
  std::u16string name(filename);
  TagLib::String path(TagLib::ByteVector(reinterpret_cast<const char *>(name.data()), name.size() * 2),
                      TagLib::String::UTF16LE);
  TagLib::FileRef file(path.toCString(true), true, TagLib::AudioProperties::Accurate);
  const TagLib::AudioProperties *properties = file.audioProperties();
  if (!properties) return nullptr;
  VWFILEINFO info = {};
  info.TotalTime = int64_t(properties->lengthInMilliseconds()) * properties->sampleRate() / 1000;
  info.BitsPerSec = properties->bitrate() * 1000;
  info.SamplesPerSec = properties->sampleRate();
  info.Channels = properties->channels();
  if (auto *wav = dynamic_cast<TagLib::RIFF::WAV::File *>(file.file())) {
    info.TotalTime = wav->audioProperties()->sampleFrames();
    info.BitsPerSample = wav->audioProperties()->bitsPerSample();
    info.FormatTag = wav->audioProperties()->format();
  } else if (auto *mp3 = dynamic_cast<TagLib::MPEG::File *>(file.file())) {
    // WAVE_FORMAT_MPEGLAYER3, else WAVE_FORMAT_MPEG.
    info.FormatTag = mp3->audioProperties()->layer() == 3 ? 0x55 : 0x50;
    // A VBR encoder writes a "Xing" or "VBRI" header into the first frame; a CBR one "Info".
    mp3->seek(mp3->firstFrameOffset());
    TagLib::ByteVector start = mp3->readBlock(40);
    info.bVBR = start.find("Xing") >= 0 || start.find("VBRI") >= 0;
  } else if (auto *wma = dynamic_cast<TagLib::ASF::File *>(file.file())) {
    if (wma->audioProperties()->isEncrypted()) return nullptr;
    info.BitsPerSample = wma->audioProperties()->bitsPerSample();
    // WMA1 to WMA9Lossless are the tags 0x160 to 0x163.
    int codec = wma->audioProperties()->codec();
    info.FormatTag = codec ? 0x15F + codec : 0;
  }
  return new VWSOUND{file, info};
}

// Fills fileinfo from the handle; fills nothing for a null handle.
extern "C" int32_t VWSoundGetFileInfo(const VWSOUND *handle, VWFILEINFO *fileinfo) {
  if (!handle) return 0;
  *fileinfo = handle->info;
  return 1;
}

// Closes the file and frees the handle; does nothing for a null handle.
extern "C" int32_t VWSoundClose(VWSOUND *handle) {
  if (!handle) return 0;
  delete handle;
  return 1;
}
