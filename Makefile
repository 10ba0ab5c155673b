# make build: the program, the kernel32 stand-in beside it and a copy of mono named QQClear
# make run:   starts the program as a Windows user starts QQClear.exe
# make test:  builds everything and runs all tests under Xvfb
OUT = src/bin/Debug/net48
TESTS = tests/bin/Debug/net48
RUNNER = $(HOME)/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
export MONO_IOMAP = all
export PATH := $(CURDIR)/stubs:$(PATH)
# With no sound card, ALSA plays to its null device (stubs/asound.conf).
ifeq ($(wildcard /dev/snd),)
export ALSA_CONFIG_PATH = $(CURDIR)/stubs/asound.conf
endif

build:
	dotnet build src/QQClear.vbproj -nologo -v q
	$(MAKE) $(OUT)/libkernel32.so $(OUT)/QQClear

# Mono lists a process under the name of the program file it runs, so a running copy is kept.
$(OUT)/QQClear:
	cp /usr/bin/mono-sgen $@

$(OUT)/libkernel32.so: stubs/kernel32.c
	gcc -shared -fPIC -o $@ $<

run: build
	cd $(OUT) && ./QQClear QQClear.exe

test: build
	dotnet build tests/QQClear.Tests.vbproj -nologo -v q
	cp $(OUT)/libkernel32.so $(TESTS)/
	cd $(TESTS) && xvfb-run -a -s "-screen 0 1024x768x24" mono $(RUNNER) QQClear.Tests.dll -parallel none -noshadow

.PHONY: build run test
